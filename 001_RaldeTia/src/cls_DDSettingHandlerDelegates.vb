' Holds replaceable strategies for saving settings, loading settings and building an identifier
' string for a control of type T. Each closed type, such as one per control class, keeps its own
' shared delegate fields, so assigning SaveSettingsFunction, LoadSettingsFunction or
' GetIdentFunction affects every caller that uses the same T. Until they are replaced, save and
' load return False and the identifier comes from the control's parent chain. The two nested
' EventArgs classes carry a Boolean result or a cancel flag for setting events.
Imports System.Text

Public Class cls_DDSettingHandlerDelegates(Of T As Control)

    'Default Delegate for Load and Savesettings
    Private Shared Function SaveSettingsDefault(ByVal obj As T) As Boolean
        Return False
    End Function
    Private Shared Function LoadSettingsDefault(ByVal obj As T) As Boolean
        Return False
    End Function
    ''' <summary>
    ''' Walks up the Parent chain, putting every ancestor's name into sAbsolute and only Form
    ''' ancestors into sIdent, each followed by a semicolon. Example: button btnOk in panel pnl on
    ''' form frmMain gives frmMain;pnl;btnOk.
    ''' </summary>
    Private Shared Function GetIdentDefault(ByVal obj As T) As String
        Dim bGotForm As Boolean
        Try
            Dim ctrl As Control = obj
            Dim sIdent As New StringBuilder(ctrl.Name)
            Dim sAbsolute As New StringBuilder(ctrl.Name)
            ctrl = ctrl.Parent

            While IsNothing(ctrl) = False
                If TypeOf (ctrl) Is Form Then
                    sIdent.Insert(0, ctrl.Name & ";")
                    bGotForm = True
                End If
                sAbsolute.Insert(0, ctrl.Name & ";")
                ctrl = ctrl.Parent
            End While
            ' With no Form ancestor, sIdent never grew, so the result is only the control's own
            ' name, e.g. btnOk inside a panel that has no form.
            If bGotForm Then
                Return sAbsolute.ToString
            Else
                Return sIdent.ToString
            End If

        Catch ex As Exception
            ' Any exception, including a Nothing control failing on Name, gives an empty
            ' identifier.
            Return ""
        End Try

    End Function

    Public Class SettingEventArg_WithResult
        Inherits EventArgs
        Private bResult As Boolean
        Public Property Result() As Boolean
            Get
                Return bResult
            End Get
            Set(ByVal value As Boolean)
                bResult = value
            End Set
        End Property
    End Class
    Public Class SettingEventArg_WithCancelOption
        Inherits EventArgs
        Private bCancel As Boolean
        Public Property [Cancel]() As Boolean
            Get
                Return Me.bCancel
            End Get
            Set(ByVal value As Boolean)
                Me.bCancel = value
            End Set
        End Property
    End Class

    Public Delegate Function SaveSettingsDelegate(ByVal obj As T) As Boolean
    Private Shared _SaveSettingsFunction As SaveSettingsDelegate = AddressOf SaveSettingsDefault
    Public Shared Property SaveSettingsFunction() As SaveSettingsDelegate
        Get
            Return _SaveSettingsFunction
        End Get

        Set(ByVal value As SaveSettingsDelegate)
            _SaveSettingsFunction = value
        End Set
    End Property

    Public Delegate Function LoadSettingsDelegate(ByVal obj As T) As Boolean
    Private Shared _LoadSettingsFunction As LoadSettingsDelegate = AddressOf LoadSettingsDefault
    Public Shared Property LoadSettingsFunction() As LoadSettingsDelegate
        Get
            Return _LoadSettingsFunction
        End Get

        Set(ByVal value As LoadSettingsDelegate)
            _LoadSettingsFunction = value
        End Set
    End Property

    Public Delegate Function GetIdentDelegate(ByVal obj As T) As String
    Private Shared _GetIdentFunction As GetIdentDelegate = AddressOf GetIdentDefault
    Public Shared Property GetIdentFunction() As GetIdentDelegate
        Get
            Return _GetIdentFunction
        End Get

        Set(ByVal value As GetIdentDelegate)
            _GetIdentFunction = value
        End Set
    End Property

End Class
