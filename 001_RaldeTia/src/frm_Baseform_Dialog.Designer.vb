<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Baseform_Dialog
	Inherits RaldeTia.frm_MKDXBaseForm

	'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Wird vom Windows Form-Designer benötigt.
	Private components As System.ComponentModel.IContainer

	'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
	'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
	'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
Me.pnlButtom = New RaldeTia.ctl_MKDXPanel()
Me.pnlMain = New RaldeTia.ctl_MKDXPanel()
CType(Me.pnlButtom,System.ComponentModel.ISupportInitialize).BeginInit
CType(Me.pnlMain,System.ComponentModel.ISupportInitialize).BeginInit
Me.SuspendLayout
'
'pnlButtom
'
Me.pnlButtom.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
Me.pnlButtom.Dock = System.Windows.Forms.DockStyle.Bottom
Me.pnlButtom.Location = New System.Drawing.Point(0, 245)
Me.pnlButtom.Name = "pnlButtom"
Me.pnlButtom.Padding = New System.Windows.Forms.Padding(5)
Me.pnlButtom.Size = New System.Drawing.Size(459, 33)
Me.pnlButtom.TabIndex = 1
'
'pnlMain
'
Me.pnlMain.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
Me.pnlMain.Dock = System.Windows.Forms.DockStyle.Fill
Me.pnlMain.Location = New System.Drawing.Point(0, 0)
Me.pnlMain.Name = "pnlMain"
Me.pnlMain.Padding = New System.Windows.Forms.Padding(5)
Me.pnlMain.Size = New System.Drawing.Size(459, 245)
Me.pnlMain.TabIndex = 0
'
'frm_Baseform_Dialog
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
Me.ClientSize = New System.Drawing.Size(459, 278)
Me.Controls.Add(Me.pnlMain)
Me.Controls.Add(Me.pnlButtom)
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
Me.LookAndFeel.UseDefaultLookAndFeel = false
Me.MaximizeBox = false
Me.MinimizeBox = false
Me.Name = "frm_Baseform_Dialog"
CType(Me.pnlButtom,System.ComponentModel.ISupportInitialize).EndInit
CType(Me.pnlMain,System.ComponentModel.ISupportInitialize).EndInit
Me.ResumeLayout(false)

End Sub
	Protected WithEvents pnlButtom As ctl_MKDXPanel
	Public WithEvents pnlMain As ctl_MKDXPanel
End Class
