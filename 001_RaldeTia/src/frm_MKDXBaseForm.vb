Imports FenlaRia
Imports DevExpress.XtraTab
''' <summary>
''' Base for the library's forms. The designer sets KeyPreview, so Alt+F1 and Alt+F2 reach this
''' form's key handling first.
''' </summary>
Public Class frm_MKDXBaseForm
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Sets the Icon if one of the following subroutines will be called:
    ''' 1) cls_MKDXRibbonForm.Initialize_Global_DevExpress_Conditions_And_Settings
    ''' 2) cls_MKDXDockForm.Initialize_Global_DevExpress_Conditions_And_Settings
    ''' 3) cls_MKDXForm.Initialize_Global_DevExpress_Conditions_And_Settings
    ''' </summary>
    Public Shared Default_Form_Icon As System.Drawing.Icon = Nothing

    Private Sub frm_MKDXBaseForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The icon is applied only if the shared field was set before this form loads. Later
        ' changes do not reach forms that are already open.
        If Default_Form_Icon IsNot Nothing Then Me.Icon = Default_Form_Icon
    End Sub


#Region "Add Help on Form level"
    ''' <summary>
    ''' Walks up the parent chain and returns the name of the first XtraTabPage found, or the
    ''' control's own name if it is one. Returns "" when ctrl is Nothing or no tab page is found.
    ''' </summary>
    Public Shared Function GetTabpageName(ByVal ctrl As System.Windows.Forms.Control) As String
        If TypeOf ctrl Is DevExpress.XtraTab.XtraTabPage Then
            Return ctrl.Name
        ElseIf ctrl IsNot Nothing AndAlso ctrl.Parent IsNot Nothing Then
            If TypeOf (ctrl.Parent) Is DevExpress.XtraTab.XtraTabPage Then
                Return ctrl.Parent.Name
            Else
                Return GetTabpageName(ctrl.Parent)
            End If
        Else
            Return ""
        End If
    End Function

    ''' <summary>
    ''' Returns "usercontrol;activecontrol", e.g. "uc_Address;txb_Zip", only when the inner name is
    ''' non-empty and differs from the user control's name; otherwise "".
    ''' </summary>
    Public Shared Function GetUserControlActiveControl(ByVal ctrl As System.Windows.Forms.Control) As String
        'Also check for Usercontrols
        If TypeOf (ctrl) Is ctl_MKDXUserControl Then
            Dim ActiveControl As String = CType(ctrl, ctl_MKDXUserControl).ActiveControlName(ctrl)
            If ActiveControl.Length > 0 AndAlso ActiveControl <> ctrl.Name Then
                Return ctrl.Name & ";" & ActiveControl
            End If
        End If
        Return ""
    End Function


    Protected Overrides Function ProcessCmdKey(ByRef msg As System.Windows.Forms.Message, ByVal keydata As System.Windows.Forms.Keys) _
           As Boolean
        ' Command keys are intercepted here, so the matched Alt combinations are forwarded to
        ' OnKeyDown and reported as handled.
        If (keydata And Keys.Alt) = Keys.Alt AndAlso (keydata And Keys.KeyCode) = Keys.F2 _
        OrElse (keydata And Keys.Alt) = Keys.Alt AndAlso (keydata And Keys.KeyCode) = Keys.F1 Then
            Me.OnKeyDown(New KeyEventArgs(CType(keydata, System.Windows.Forms.Keys)))
            Return True
        End If

        Return MyBase.ProcessCmdKey(msg, keydata)
    End Function

    Private Sub frm_MKDXBaseForm_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.Modifiers = Keys.Alt AndAlso e.KeyCode = Keys.F2 Then
            ' Alt+F2 shows the form's Name, which is also the first key passed to ShowHelp.
            cls_MKDXHelper.MessageBox(Me.Name, "", MessageBoxButtons.OK, MessageBoxIcon.Information, MessageBoxDefaultButton.Button1)
        End If
    End Sub

    ''' <summary>
    ''' Shows the HelpTopic for a specific control on Form. You need to add this table to the Database to get help: 
    ''' CREATE TABLE IF NOT EXISTS T_PUB_Help (ID_Help INTEGER PRIMARY KEY, ID_User INTEGER, Help_File_Path TEXT, Help_Page TEXT, Help_ID BLOB,DT_MOD DateTime); 
    ''' </summary>
    Private Sub frm_MKDXBaseForm_HelpRequested(sender As Object, hlpevent As HelpEventArgs) Handles Me.HelpRequested
        'Finds the active control
        Dim sControlName As String = GetTabpageName(Me.ActiveControl)

        'If no name was found check for controls in usercontrol
        If sControlName Is Nothing OrElse sControlName = "" Then sControlName = GetUserControlActiveControl(Me.ActiveControl)

        ' Remaining fallbacks: the focused control's name, then its parent's name, so unnamed
        ' containers such as panels still yield a key.
        If Me.ActiveControl IsNot Nothing Then
            'Display name of the control with focus
            If sControlName Is Nothing OrElse sControlName = "" Then sControlName = Me.ActiveControl.Name

            'Display parent of active control if active control has no names (e.g. panels)
            If sControlName Is Nothing OrElse sControlName = "" Then sControlName = Me.ActiveControl.Parent.Name
        End If

        ' sControlName is still "" when nothing has focus and no earlier step found a name.
        cls_MKHelp.ShowHelp(Me.Name, sControlName)
    End Sub

#End Region

    ''' <summary>
    ''' Depth-first, each control before its children. ar_Controls is ByRef, so all recursive calls
    ''' append to one list. The type tests are exact, so subclasses are reached only through the
    ''' generic Controls walk.
    ''' </summary>
    Public Shared Function GetAllControls(ByVal controls As System.Windows.Forms.Control.ControlCollection, Optional ByRef ar_Controls As ArrayList = Nothing) As Object
        If ar_Controls Is Nothing Then ar_Controls = New ArrayList

        For Each ctrl As System.Windows.Forms.Control In controls
            ar_Controls.Add(ctrl)
            If ctrl.GetType Is GetType(ctl_MKDXTabControl) Then
                For Each tp As DevExpress.XtraTab.XtraTabPage In CType(ctrl, ctl_MKDXTabControl).TabPages
                    GetAllControls(tp.Controls, ar_Controls)
                Next
            End If
            If ctrl.GetType Is GetType(ctl_MKDXSplitPanel) Then
                GetAllControls(CType(ctrl, ctl_MKDXSplitPanel).Panel1.Controls, ar_Controls)
                GetAllControls(CType(ctrl, ctl_MKDXSplitPanel).Panel2.Controls, ar_Controls)
            End If
            GetAllControls(ctrl.Controls, ar_Controls)
        Next
        Return ar_Controls
    End Function

    ''' <summary>
    ''' Instance shortcut over this form's Controls, starting with a fresh list.
    ''' </summary>
    Public Function GetAllControls() As Object
        Return GetAllControls(Me.Controls)
    End Function
End Class
