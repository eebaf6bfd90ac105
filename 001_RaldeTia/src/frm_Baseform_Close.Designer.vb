<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_Baseform_Close
    Inherits RaldeTia.frm_Baseform_Dialog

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
Me.btnClose = New RaldeTia.ctl_MKDXSimpleButton()
CType(Me.pnlButtom,System.ComponentModel.ISupportInitialize).BeginInit
Me.pnlButtom.SuspendLayout
CType(Me.pnlMain,System.ComponentModel.ISupportInitialize).BeginInit
Me.SuspendLayout
'
'pnlButtom
'
Me.pnlButtom.Controls.Add(Me.btnClose)
Me.pnlButtom.Location = New System.Drawing.Point(0, 223)
Me.pnlButtom.Size = New System.Drawing.Size(425, 33)
'
'pnlMain
'
Me.pnlMain.Size = New System.Drawing.Size(425, 223)
'
'btnClose
'
Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
Me.btnClose.Dock = System.Windows.Forms.DockStyle.Right
Me.btnClose.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
Me.btnClose.Location = New System.Drawing.Point(340, 5)
Me.btnClose.Margin = New System.Windows.Forms.Padding(5, 0, 0, 0)
Me.btnClose.Name = "btnClose"
Me.btnClose.Size = New System.Drawing.Size(80, 23)
Me.btnClose.TabIndex = 2
Me.btnClose.Text = "&Schließen"
'
'frm_Baseform_Close
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6!, 13!)
Me.CancelButton = Me.btnClose
Me.ClientSize = New System.Drawing.Size(425, 256)
Me.LookAndFeel.SkinName = "DDSkin_Lilian"
Me.LookAndFeel.UseDefaultLookAndFeel = false
Me.Name = "frm_Baseform_Close"
CType(Me.pnlButtom,System.ComponentModel.ISupportInitialize).EndInit
Me.pnlButtom.ResumeLayout(false)
CType(Me.pnlMain,System.ComponentModel.ISupportInitialize).EndInit
Me.ResumeLayout(false)

End Sub
    Protected Friend WithEvents btnClose As ctl_MKDXSimpleButton
End Class
