''' <summary>
''' Lets a control save and load its settings through delegates that can be replaced, with events
''' before and after each step. cls_DDSettingHandler holds the save, load and ident delegates, which
''' default to shared members of cls_DDSettingHandlerDelegates(Of T). It raises a cancellable event
''' before each save or load and a result event after it. It also climbs the control's parent chain
''' to pass on the Load and Disposed events of the top Form or ctl_MKDXUserControl. LoadSettings
''' must run before SaveSettings will do anything, and both report any exception as False.
''' </summary>
Public Interface IDDSettings(Of T As Windows.Forms.Control)
    Function SaveSettings(ByVal obj As T) As Boolean
    Function LoadSettings(ByVal obj As T) As Boolean
End Interface
''' <summary>
''' Its events and delegate properties match those of cls_DDSettingHandler, so an implementer can
''' forward them to the instance returned by SettingHandler.
''' </summary>
Public Interface IDDSettingHandler(Of T As Windows.Forms.Control)
    Event DDBeforeLoadSettings(ByVal Sender As Object, ByVal e As cls_DDSettingHandlerDelegates(Of T).SettingEventArg_WithCancelOption)
    Event DDAfterLoadSettings(ByVal Sender As Object, ByVal e As cls_DDSettingHandlerDelegates(Of T).SettingEventArg_WithResult)
    Event DDBeforeSaveSettings(ByVal Sender As Object, ByVal e As cls_DDSettingHandlerDelegates(Of T).SettingEventArg_WithCancelOption)
    Event DDAfterSaveSettings(ByVal Sender As Object, ByVal e As cls_DDSettingHandlerDelegates(Of T).SettingEventArg_WithResult)

    ReadOnly Property SettingHandler As cls_DDSettingHandler
    WriteOnly Property SaveSettingsFunction As cls_DDSettingHandlerDelegates(Of T).SaveSettingsDelegate
    WriteOnly Property LoadSettingsFunction As cls_DDSettingHandlerDelegates(Of T).LoadSettingsDelegate
    WriteOnly Property GetIdentFunction As cls_DDSettingHandlerDelegates(Of T).GetIdentDelegate
    ReadOnly Property Ident As String

    Function SaveSettings() As Boolean
    Function LoadSettings() As Boolean

#Region "--- Helper Classes"
    Class cls_DDSettingHandler
        '---------------------------------------------------
        '::-> Variables
        Public Event DDBeforeLoadSettings(ByVal Sender As Object, ByVal e As cls_DDSettingHandlerDelegates(Of T).SettingEventArg_WithCancelOption)
        Public Event DDAfterLoadSettings(ByVal Sender As Object, ByVal e As cls_DDSettingHandlerDelegates(Of T).SettingEventArg_WithResult)
        Public Event DDBeforeSaveSettings(ByVal Sender As Object, ByVal e As cls_DDSettingHandlerDelegates(Of T).SettingEventArg_WithCancelOption)
        Public Event DDAfterSaveSettings(ByVal Sender As Object, ByVal e As cls_DDSettingHandlerDelegates(Of T).SettingEventArg_WithResult)
        Public Event DDMainFormLoad(ByVal Sender As Object, ByVal e As EventArgs)
        Public Event DDMainFormDisposed(ByVal Sender As Object, ByVal e As EventArgs)
        ''' <summary>
        ''' Each instance starts with the shared default delegates and can replace any of them
        ''' separately.
        ''' </summary>
        Public Property SaveSettingsFunction As cls_DDSettingHandlerDelegates(Of T).SaveSettingsDelegate = cls_DDSettingHandlerDelegates(Of T).SaveSettingsFunction
        Public Property LoadSettingsFunction As cls_DDSettingHandlerDelegates(Of T).LoadSettingsDelegate = cls_DDSettingHandlerDelegates(Of T).LoadSettingsFunction
        Public Property GetIdentFunction As cls_DDSettingHandlerDelegates(Of T).GetIdentDelegate = cls_DDSettingHandlerDelegates(Of T).GetIdentFunction

        Private WithEvents _MainForm As Windows.Forms.Form
        Private WithEvents _MainUserControl As Windows.Forms.UserControl
        Private WithEvents _ctrl As Windows.Forms.Control
        ''' <summary>
        ''' LoadSettings sets this flag, and SaveSettings returns False while it is unset, so no
        ''' save runs until at least one load has been attempted.
        ''' </summary>
        Private _SettingsLoaded As Boolean

        '---------------------------------------------------
        '::-> Functions
        Public Function SaveSettings(ByVal obj As T) As Boolean
            ' New event args are made on each call, and Cancel is read only after
            ' DDBeforeSaveSettings has run, so any handler can veto the save.
            Dim e As New cls_DDSettingHandlerDelegates(Of T).SettingEventArg_WithCancelOption
            Dim r As New cls_DDSettingHandlerDelegates(Of T).SettingEventArg_WithResult
            Try
                If _SettingsLoaded Then
                    Dim res As Boolean
                    RaiseEvent DDBeforeSaveSettings(Me, e)
                    If Not e.Cancel Then
                        ' If the delegate or an event handler throws, the Catch returns False and
                        ' DDAfterSaveSettings is not raised.
                        res = Me._SaveSettingsFunction.Invoke(obj)
                        r.Result = res
                        RaiseEvent DDAfterSaveSettings(Me, r)
                        Return res
                    Else
                        Return False
                    End If
                Else
                    Return False
                End If
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Function LoadSettings(ByVal obj As T) As Boolean
            Dim e As New cls_DDSettingHandlerDelegates(Of T).SettingEventArg_WithCancelOption
            Dim r As New cls_DDSettingHandlerDelegates(Of T).SettingEventArg_WithResult
            Try
                ' The flag is set before anything else, so a load that is cancelled or throws
                ' still allows later saves.
                _SettingsLoaded = True
                Dim res As Boolean
                RaiseEvent DDBeforeLoadSettings(Me, e)
                If Not e.Cancel Then
                    res = Me._LoadSettingsFunction.Invoke(obj)
                    r.Result = res
                    RaiseEvent DDAfterLoadSettings(Me, r)
                    Return res
                Else
                    Return False
                End If
            Catch ex As Exception
                Return False
            End Try
        End Function

        Public Function GetIdent(ByVal obj As T) As String
            ' This call has no Try, so exceptions from the ident delegate reach the caller.
            Return Me._GetIdentFunction.Invoke(obj)
        End Function

        '---------------------------------------------------
        '::-> Construction
        Public Sub New(ctl As T)
            ' Only _ctrl is hooked here; _MainForm and _MainUserControl are filled in when the
            ' parent changes.
            Me._ctrl = ctl
        End Sub

        '---------------------------------------------------
        '::-> Events
        Private Sub _MainForm_Disposed(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MainForm.Disposed, _MainUserControl.Disposed
            ' Disposal of either the form or the user control raises the same event, with Nothing
            ' as its args.
            RaiseEvent DDMainFormDisposed(Me, Nothing)
        End Sub

        Private Sub _MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles _MainForm.Load, _MainUserControl.Load
            RaiseEvent DDMainFormLoad(Me, e)
        End Sub

        Private Sub _ctrl_ParentChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _ctrl.ParentChanged
            Try
                Dim _el As Windows.Forms.Control
                _el = Me._ctrl
                ' Climbs until it reaches a Form or a control that has no parent.
                Do While Not (TypeOf _el Is Windows.Forms.Form Or _el.Parent Is Nothing)
                    _el = _el.Parent
                Loop

                If TypeOf _el Is Windows.Forms.Form Then
                    Me._MainForm = TryCast(_el, Windows.Forms.Form)
                    Me._MainUserControl = Nothing
                ElseIf TypeOf _el Is ctl_MKDXUserControl Then
                    Me._MainForm = Nothing
                    Me._MainUserControl = TryCast(_el, Windows.Forms.UserControl)
                Else
                    Me._MainForm = Nothing
                    Me._MainUserControl = Nothing
                    ' The top ancestor becomes _ctrl, so WithEvents now listens to that ancestor's
                    ' ParentChanged. When it is later placed in a form, the climb starts again
                    ' from there.
                    Me._ctrl = _el
                End If
            Catch ex As Exception

            End Try
        End Sub

    End Class
#End Region
End Interface
