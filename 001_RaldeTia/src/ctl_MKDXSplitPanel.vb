' Split container that persists its own settings through a settings handler created with this
' panel. The host supplies the handler with delegates for identifying, loading and saving. The
' panel loads its settings on its first paint and saves them when the handler reports that the
' main form was disposed. Handler events are re-raised from the panel, so subscribers receive the
' panel as sender.
Imports System.ComponentModel
Imports FenlaRia
Imports DevExpress.XtraEditors

<ToolboxItem(True)> Public Class ctl_MKDXSplitPanel
	Inherits SplitContainerControl
	Implements IDDSettingHandler(Of ctl_MKDXSplitPanel)

	#Region "Variables"

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can relay the handler's events; it receives
    ''' this panel at construction.
    ''' </summary>
    Private WithEvents _SettingHandler As New IDDSettingHandler(Of ctl_MKDXSplitPanel).cls_DDSettingHandler(Me)
    ''' <summary>
    ''' Cached identifier, where empty means not yet computed, so an identifier that comes back
    ''' empty is recomputed on every read of Ident.
    ''' </summary>
    Private _sIdent As String = ""
	 ''' <summary>
	 ''' Set only after the first paint's LoadSettings call, so an exception from loading leaves it
	 ''' False and the next paint tries again.
	 ''' </summary>
	 Private _First_Paint_Handled As Boolean = False

#End Region 'Variables

#Region "Events"

    Event DDAfterLoadSettings As _
        IDDSettingHandler(Of ctl_MKDXSplitPanel).DDAfterLoadSettingsEventHandler _
            Implements IDDSettingHandler(Of ctl_MKDXSplitPanel).DDAfterLoadSettings

    Event DDAfterSaveSettings As _
        IDDSettingHandler(Of ctl_MKDXSplitPanel).DDAfterSaveSettingsEventHandler _
            Implements IDDSettingHandler(Of ctl_MKDXSplitPanel).DDAfterSaveSettings

    Event DDBeforeLoadSettings As _
        IDDSettingHandler(Of ctl_MKDXSplitPanel).DDBeforeLoadSettingsEventHandler _
            Implements IDDSettingHandler(Of ctl_MKDXSplitPanel).DDBeforeLoadSettings

    Event DDBeforeSaveSettings As _
        IDDSettingHandler(Of ctl_MKDXSplitPanel).DDBeforeSaveSettingsEventHandler _
            Implements IDDSettingHandler(Of ctl_MKDXSplitPanel).DDBeforeSaveSettings

#End Region 'Events

#Region "Properties"

	Public WriteOnly Property GetIdentFunction As _
        cls_DDSettingHandlerDelegates(Of ctl_MKDXSplitPanel).GetIdentDelegate _
            Implements IDDSettingHandler(Of ctl_MKDXSplitPanel).GetIdentFunction
        Set(value As cls_DDSettingHandlerDelegates(Of ctl_MKDXSplitPanel).GetIdentDelegate)
            _SettingHandler.GetIdentFunction = value

            ' Recomputes the cached identifier at once, because the new delegate may yield a value
            ' different from one cached earlier.
            _sIdent = SettingHandler.GetIdent(Me)
        End Set
    End Property

    Public ReadOnly Property Ident As String Implements IDDSettingHandler(Of ctl_MKDXSplitPanel).Ident
		Get
			If _sIdent = "" Then
                _sIdent = _SettingHandler.GetIdent(Me)
			End If

			Return _sIdent
		End Get
	End Property

    Public WriteOnly Property LoadSettingsFunction As _
        cls_DDSettingHandlerDelegates(Of ctl_MKDXSplitPanel).LoadSettingsDelegate _
            Implements IDDSettingHandler(Of ctl_MKDXSplitPanel).LoadSettingsFunction
        Set(value As cls_DDSettingHandlerDelegates(Of ctl_MKDXSplitPanel).LoadSettingsDelegate)
            _SettingHandler.LoadSettingsFunction = value
        End Set
    End Property

    Public WriteOnly Property SaveSettingsFunction As _
        cls_DDSettingHandlerDelegates(Of ctl_MKDXSplitPanel).SaveSettingsDelegate _
            Implements IDDSettingHandler(Of ctl_MKDXSplitPanel).SaveSettingsFunction
        Set(value As cls_DDSettingHandlerDelegates(Of ctl_MKDXSplitPanel).SaveSettingsDelegate)
            _SettingHandler.SaveSettingsFunction = value
        End Set
    End Property

    Public ReadOnly Property SettingHandler As _
        IDDSettingHandler(Of ctl_MKDXSplitPanel).cls_DDSettingHandler _
            Implements IDDSettingHandler(Of ctl_MKDXSplitPanel).SettingHandler
        Get
            Return _SettingHandler
        End Get
    End Property

#End Region 'Properties

#Region "Functions"

	Protected Overrides Sub OnPaint(e As PaintEventArgs)
		' Loading waits for the first paint rather than construction, so delegates assigned after
		' the panel is created are in place when settings are loaded.
		If Not _First_Paint_Handled Then
			LoadSettings()

			_First_Paint_Handled = True
		End If

		MyBase.OnPaint(e)
	End Sub

    ''' <summary>
    ''' Load and save both hand the panel itself to the handler, and the handler's Boolean result is
    ''' returned unchanged.
    ''' </summary>
    Public Function LoadSettings() As Boolean Implements IDDSettingHandler(Of ctl_MKDXSplitPanel).LoadSettings
        Return _SettingHandler.LoadSettings(Me)
    End Function

    Public Function SaveSettings() As Boolean Implements IDDSettingHandler(Of ctl_MKDXSplitPanel).SaveSettings
        Return _SettingHandler.SaveSettings(Me)
    End Function

#End Region 'Functions

#Region "Private Functions"

    ''' <summary>
    ''' These relays pass the handler's event arguments on as received and replace the sender with
    ''' the panel, so subscribers of the panel's events see the control rather than the handler.
    ''' </summary>
    Private Sub _SettingHandler_DDBeforeLoadSettings(Sender As Object, e As cls_DDSettingHandlerDelegates(Of ctl_MKDXSplitPanel).SettingEventArg_WithCancelOption) Handles _SettingHandler.DDBeforeLoadSettings
        RaiseEvent DDBeforeLoadSettings(Me, e)
    End Sub

    Private Sub _SettingHandler_DDAfterLoadSettings(Sender As Object, e As cls_DDSettingHandlerDelegates(Of ctl_MKDXSplitPanel).SettingEventArg_WithResult) Handles _SettingHandler.DDAfterLoadSettings
        RaiseEvent DDAfterLoadSettings(Me, e)
    End Sub

    Private Sub _SettingHandler_DDBeforeSaveSettings(Sender As Object, e As cls_DDSettingHandlerDelegates(Of ctl_MKDXSplitPanel).SettingEventArg_WithCancelOption) Handles _SettingHandler.DDBeforeSaveSettings
        RaiseEvent DDBeforeSaveSettings(Me, e)
    End Sub

    Private Sub _SettingHandler_DDAfterSaveSettings(Sender As Object, e As cls_DDSettingHandlerDelegates(Of ctl_MKDXSplitPanel).SettingEventArg_WithResult) Handles _SettingHandler.DDAfterSaveSettings
        RaiseEvent DDAfterSaveSettings(Me, e)
    End Sub

    ''' <summary>
    ''' Saves settings when the main form goes away; the Boolean result of the save is discarded
    ''' here.
    ''' </summary>
    Private Sub _SettingHandler_DDMainFormDisposed(Sender As Object, e As EventArgs) Handles _SettingHandler.DDMainFormDisposed
        _SettingHandler.SaveSettings(Me)
    End Sub

#End Region

End Class
