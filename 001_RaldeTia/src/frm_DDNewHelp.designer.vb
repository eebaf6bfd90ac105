<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_DDNewHelp
    Inherits RaldeTia.frm_Baseform_Dialog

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
        Me.ddbAbbrechen = New RaldeTia.ctl_MKDXSimpleButton()
        Me.ddbOK = New RaldeTia.ctl_MKDXSimpleButton()
        Me.DdLabel1 = New RaldeTia.ctl_MKDXLabel()
        Me.DdLabel2 = New RaldeTia.ctl_MKDXLabel()
        Me.ddcmbCHM = New RaldeTia.ctl_MKDXLookupEdit()
        Me.ddtbURL = New RaldeTia.ctl_MKDXTextEdit()
        CType(Me.pnlButtom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlButtom.SuspendLayout()
        CType(Me.pnlMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain.SuspendLayout()
        CType(Me.ddcmbCHM.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ddtbURL.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlButtom
        '
        Me.pnlButtom.Controls.Add(Me.ddbOK)
        Me.pnlButtom.Controls.Add(Me.ddbAbbrechen)
        Me.pnlButtom.Location = New System.Drawing.Point(0, 60)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.ddtbURL)
        Me.pnlMain.Controls.Add(Me.ddcmbCHM)
        Me.pnlMain.Controls.Add(Me.DdLabel2)
        Me.pnlMain.Controls.Add(Me.DdLabel1)
        Me.pnlMain.Size = New System.Drawing.Size(459, 60)
        '
        'ddbAbbrechen
        '
        Me.ddbAbbrechen.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.ddbAbbrechen.Location = New System.Drawing.Point(377, 5)
        Me.ddbAbbrechen.Name = "ddbAbbrechen"
        Me.ddbAbbrechen.Size = New System.Drawing.Size(75, 23)
        Me.ddbAbbrechen.TabIndex = 0
        Me.ddbAbbrechen.Text = "Abbrechen"
        '
        'ddbOK
        '
        Me.ddbOK.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleRight
        Me.ddbOK.Location = New System.Drawing.Point(296, 5)
        Me.ddbOK.Name = "ddbOK"
        Me.ddbOK.Size = New System.Drawing.Size(75, 23)
        Me.ddbOK.TabIndex = 1
        Me.ddbOK.Text = "OK"
        '
        'DdLabel1
        '
        Me.DdLabel1.Location = New System.Drawing.Point(8, 8)
        Me.DdLabel1.MKBoundControl1 = Nothing
        Me.DdLabel1.MKBoundControl2 = Nothing
        Me.DdLabel1.MKBoundControl3 = Nothing
        Me.DdLabel1.MKBoundControl4 = Nothing
        Me.DdLabel1.MKBoundControl5 = Nothing
        Me.DdLabel1.Name = "DdLabel1"
        Me.DdLabel1.Size = New System.Drawing.Size(49, 13)
        Me.DdLabel1.TabIndex = 0
        Me.DdLabel1.Text = "Hilfedatei:"
        '
        'DdLabel2
        '
        Me.DdLabel2.Location = New System.Drawing.Point(8, 34)
        Me.DdLabel2.MKBoundControl1 = Nothing
        Me.DdLabel2.MKBoundControl2 = Nothing
        Me.DdLabel2.MKBoundControl3 = Nothing
        Me.DdLabel2.MKBoundControl4 = Nothing
        Me.DdLabel2.MKBoundControl5 = Nothing
        Me.DdLabel2.Name = "DdLabel2"
        Me.DdLabel2.Size = New System.Drawing.Size(72, 13)
        Me.DdLabel2.TabIndex = 1
        Me.DdLabel2.Text = "Web Hilfe URL:"
        '
        'ddcmbCHM
        '
        Me.ddcmbCHM.Location = New System.Drawing.Point(86, 5)
        Me.ddcmbCHM.MKBoundLabel = Nothing
        Me.ddcmbCHM.MKEditValue_Compare = Nothing
        Me.ddcmbCHM.Name = "ddcmbCHM"
        Me.ddcmbCHM.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ddcmbCHM.Properties.ShowFooter = False
        Me.ddcmbCHM.Properties.ShowHeader = False
        Me.ddcmbCHM.Size = New System.Drawing.Size(361, 20)
        Me.ddcmbCHM.TabIndex = 2
        '
        'ddtbURL
        '
        Me.ddtbURL.EditValue = "http://"
        Me.ddtbURL.Location = New System.Drawing.Point(86, 31)
        Me.ddtbURL.MKBoundLabel = Nothing
        Me.ddtbURL.MKEditValue_Compare = Nothing
        Me.ddtbURL.Name = "ddtbURL"
        Me.ddtbURL.Size = New System.Drawing.Size(361, 20)
        Me.ddtbURL.TabIndex = 3
        '
        'frm_DDNewHelp
        '
        Me.ClientSize = New System.Drawing.Size(459, 93)
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frm_DDNewHelp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Hilfe Einstellungen"
        CType(Me.pnlButtom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlButtom.ResumeLayout(False)
        CType(Me.pnlMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        Me.pnlMain.PerformLayout()
        CType(Me.ddcmbCHM.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ddtbURL.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ddbAbbrechen As RaldeTia.ctl_MKDXSimpleButton
    Friend WithEvents ddbOK As RaldeTia.ctl_MKDXSimpleButton
    Friend WithEvents DdLabel1 As RaldeTia.ctl_MKDXLabel
    Friend WithEvents ddtbURL As RaldeTia.ctl_MKDXTextEdit
    Friend WithEvents ddcmbCHM As RaldeTia.ctl_MKDXLookupEdit
    Friend WithEvents DdLabel2 As RaldeTia.ctl_MKDXLabel
End Class
