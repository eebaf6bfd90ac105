<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_TextBoxEdit
    Inherits RaldeTia.frm_MKDXBaseForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.lbl_Prompt = New RaldeTia.ctl_MKDXLabel()
        Me.btn_Cancel = New RaldeTia.ctl_MKDXSimpleButton()
        Me.btn_OK = New RaldeTia.ctl_MKDXSimpleButton()
        Me.txb_Input = New RaldeTia.ctl_MKDXTextEdit()
        CType(Me.txb_Input.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lbl_Prompt
        '
        Me.lbl_Prompt.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.lbl_Prompt.AutoEllipsis = True
        Me.lbl_Prompt.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.lbl_Prompt.Location = New System.Drawing.Point(4, 6)
        Me.lbl_Prompt.MKBoundControl1 = Nothing
        Me.lbl_Prompt.MKBoundControl2 = Nothing
        Me.lbl_Prompt.MKBoundControl3 = Nothing
        Me.lbl_Prompt.MKBoundControl4 = Nothing
        Me.lbl_Prompt.MKBoundControl5 = Nothing
        Me.lbl_Prompt.Name = "lbl_Prompt"
        Me.lbl_Prompt.Size = New System.Drawing.Size(113, 20)
        Me.lbl_Prompt.TabIndex = 0
        '
        'btn_Cancel
        '
        Me.btn_Cancel.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Cancel.Location = New System.Drawing.Point(299, 31)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(75, 23)
        Me.btn_Cancel.TabIndex = 2
        Me.btn_Cancel.Text = "&Cancel"
        '
        'btn_OK
        '
        Me.btn_OK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_OK.Location = New System.Drawing.Point(221, 31)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(75, 23)
        Me.btn_OK.TabIndex = 1
        Me.btn_OK.Text = "&OK"
        '
        'txb_Input
        '
        Me.txb_Input.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txb_Input.EnterMoveNextControl = True
        Me.txb_Input.Location = New System.Drawing.Point(120, 6)
        Me.txb_Input.MKBoundLabel = Nothing
        Me.txb_Input.MKEditValue_Compare = Nothing
        Me.txb_Input.Name = "txb_Input"
        Me.txb_Input.Size = New System.Drawing.Size(254, 20)
        Me.txb_Input.TabIndex = 0
        '
        'frm_TextBoxEdit
        '
        Me.ClientSize = New System.Drawing.Size(377, 57)
        Me.Controls.Add(Me.txb_Input)
        Me.Controls.Add(Me.btn_Cancel)
        Me.Controls.Add(Me.btn_OK)
        Me.Controls.Add(Me.lbl_Prompt)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.Name = "frm_TextBoxEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.txb_Input.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl_Prompt As RaldeTia.ctl_MKDXLabel
    Friend WithEvents btn_Cancel As RaldeTia.ctl_MKDXSimpleButton
    Friend WithEvents btn_OK As RaldeTia.ctl_MKDXSimpleButton
    Friend WithEvents txb_Input As RaldeTia.ctl_MKDXTextEdit
End Class
