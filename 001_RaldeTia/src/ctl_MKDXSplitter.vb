' Wraps a DevExpress splitter so that its settings are saved and restored through a per-control
' setting handler. The ident, load and save delegates and the LoadSettings and SaveSettings calls
' are all passed to a private handler object that is built with this control. The handler's four
' before/after events are raised again from the control, with the control as sender. Settings load
' once, on the first paint, and are saved when the handler reports that the main form was
' disposed. The ident is cached in a field, which is filled when the ident delegate is assigned or
' on the first read.
Imports System.ComponentModel
Imports FenlaRia
Imports DevExpress.XtraEditors

<ToolboxItem(True)> Public Class ctl_MKDXSplitter
    Inherits SplitterControl
    Implements IDDSettingHandler(Of ctl_MKDXSplitter)

#Region "Setting"
    Public Event DDAfterLoadSettings As IDDSettingHandler(Of ctl_MKDXSplitter).DDAfterLoadSettingsEventHandler Implements IDDSettingHandler(Of ctl_MKDXSplitter).DDAfterLoadSettings
    Public Event DDAfterSaveSettings As IDDSettingHandler(Of ctl_MKDXSplitter).DDAfterSaveSettingsEventHandler Implements IDDSettingHandler(Of ctl_MKDXSplitter).DDAfterSaveSettings
    Public Event DDBeforeLoadSettings As IDDSettingHandler(Of ctl_MKDXSplitter).DDBeforeLoadSettingsEventHandler Implements IDDSettingHandler(Of ctl_MKDXSplitter).DDBeforeLoadSettings
    Public Event DDBeforeSaveSettings As IDDSettingHandler(Of ctl_MKDXSplitter).DDBeforeSaveSettingsEventHandler Implements IDDSettingHandler(Of ctl_MKDXSplitter).DDBeforeSaveSettings

#Region "Setting Handler Private"
    ''' <summary>
    ''' Built together with the control and bound to it through Me; WithEvents lets the Handles
    ''' clauses below receive its events.
    ''' </summary>
    Private WithEvents _SettingHandler As New IDDSettingHandler(Of ctl_MKDXSplitter).cls_DDSettingHandler(Me)
    ''' <summary>
    ''' An empty string means "not computed yet", and Ident uses that to decide whether to ask the
    ''' handler.
    ''' </summary>
    Private _sIdent As String = ""
#End Region

#Region "Setting Handler Propery"
    WriteOnly Property GetIdentFunction As cls_DDSettingHandlerDelegates(Of ctl_MKDXSplitter).GetIdentDelegate Implements IDDSettingHandler(Of ctl_MKDXSplitter).GetIdentFunction
        Set(value As cls_DDSettingHandlerDelegates(Of ctl_MKDXSplitter).GetIdentDelegate)
            _SettingHandler.GetIdentFunction = value
            ' Recomputes the ident at once so the cache matches the new delegate; SettingHandler
            ' returns this same _SettingHandler field.
            _sIdent = SettingHandler.GetIdent(Me)
        End Set
    End Property

    ReadOnly Property Ident As String Implements IDDSettingHandler(Of ctl_MKDXSplitter).Ident
        Get
            ' If the handler itself returns an empty string, every later read asks it again.
            If _sIdent = "" Then
                _sIdent = _SettingHandler.GetIdent(Me)
            End If
            Return _sIdent
        End Get
    End Property

    Public Function LoadSettings() As Boolean Implements IDDSettingHandler(Of ctl_MKDXSplitter).LoadSettings
        Return _SettingHandler.LoadSettings(Me)
    End Function

    WriteOnly Property LoadSettingsFunction As cls_DDSettingHandlerDelegates(Of ctl_MKDXSplitter).LoadSettingsDelegate Implements IDDSettingHandler(Of ctl_MKDXSplitter).LoadSettingsFunction
        Set(value As cls_DDSettingHandlerDelegates(Of ctl_MKDXSplitter).LoadSettingsDelegate)
            _SettingHandler.LoadSettingsFunction = value
        End Set
    End Property

    Public Function SaveSettings() As Boolean Implements IDDSettingHandler(Of ctl_MKDXSplitter).SaveSettings
        Return _SettingHandler.SaveSettings(Me)
    End Function

    WriteOnly Property SaveSettingsFunction As cls_DDSettingHandlerDelegates(Of ctl_MKDXSplitter).SaveSettingsDelegate Implements IDDSettingHandler(Of ctl_MKDXSplitter).SaveSettingsFunction
        Set(value As cls_DDSettingHandlerDelegates(Of ctl_MKDXSplitter).SaveSettingsDelegate)
            _SettingHandler.SaveSettingsFunction = value
        End Set
    End Property

    ReadOnly Property SettingHandler As IDDSettingHandler(Of ctl_MKDXSplitter).cls_DDSettingHandler Implements IDDSettingHandler(Of ctl_MKDXSplitter).SettingHandler
        Get
            Return _SettingHandler
        End Get
    End Property

#End Region
#End Region

#Region "Handlers"
    ''' <summary>
    ''' Makes sure the stored settings are loaded only once, on the first paint, rather than in the
    ''' constructor.
    ''' </summary>
    Private _First_Paint_Handled As Boolean = False
    Protected Overrides Sub OnPaint(ByVal e As System.Windows.Forms.PaintEventArgs)
        If Not _First_Paint_Handled Then
            LoadSettings()
            ' The flag is set only after LoadSettings returns, so if loading throws, the next
            ' paint tries again.
            _First_Paint_Handled = True
        End If
        ' On the first paint, base painting runs after the load.
        MyBase.OnPaint(e)
    End Sub

    Private Sub _SettingHandler_DDBeforeLoadSettings(Sender As Object, e As cls_DDSettingHandlerDelegates(Of ctl_MKDXSplitter).SettingEventArg_WithCancelOption) Handles _SettingHandler.DDBeforeLoadSettings
        ' Passes the handler's argument object on unchanged, with this control as sender instead
        ' of the handler.
        RaiseEvent DDBeforeLoadSettings(Me, e)
    End Sub

    Private Sub _SettingHandler_DDAfterLoadSettings(Sender As Object, e As cls_DDSettingHandlerDelegates(Of ctl_MKDXSplitter).SettingEventArg_WithResult) Handles _SettingHandler.DDAfterLoadSettings
        RaiseEvent DDAfterLoadSettings(Me, e)
    End Sub

    Private Sub _SettingHandler_DDBeforeSaveSettings(Sender As Object, e As cls_DDSettingHandlerDelegates(Of ctl_MKDXSplitter).SettingEventArg_WithCancelOption) Handles _SettingHandler.DDBeforeSaveSettings
        RaiseEvent DDBeforeSaveSettings(Me, e)
    End Sub

    Private Sub _SettingHandler_DDAfterSaveSettings(Sender As Object, e As cls_DDSettingHandlerDelegates(Of ctl_MKDXSplitter).SettingEventArg_WithResult) Handles _SettingHandler.DDAfterSaveSettings
        RaiseEvent DDAfterSaveSettings(Me, e)
    End Sub

    Private Sub _SettingHandler_DDMainFormDisposed(Sender As Object, e As EventArgs) Handles _SettingHandler.DDMainFormDisposed
        ' Saves through the handler directly, the same call SaveSettings makes, when the handler
        ' reports that the main form was disposed.
        _SettingHandler.SaveSettings(Me)
    End Sub

#End Region

End Class
