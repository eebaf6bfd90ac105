<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_MKBaseform_Edit
    Inherits FenlaRia.frm_MKBaseform

    'Das Formular überschreibt den Löschvorgang und bereinigt die Komponentenliste.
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
        Me.pnl_OKCancel = New FenlaRia.ctl_MKPanel()
        Me.btn_OK = New FenlaRia.ctl_MKButton()
        Me.lbl_Spacer = New FenlaRia.ctl_MKLabel()
        Me.btn_Cancel = New FenlaRia.ctl_MKButton()
        Me.pnl_Main = New FenlaRia.ctl_MKPanel()
        Me.pnl_OKCancel.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl_OKCancel
        '
        Me.pnl_OKCancel.Controls.Add(Me.btn_OK)
        Me.pnl_OKCancel.Controls.Add(Me.lbl_Spacer)
        Me.pnl_OKCancel.Controls.Add(Me.btn_Cancel)
        Me.pnl_OKCancel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.pnl_OKCancel.Location = New System.Drawing.Point(0, 532)
        Me.pnl_OKCancel.Margin = New System.Windows.Forms.Padding(0)
        Me.pnl_OKCancel.Name = "pnl_OKCancel"
        Me.pnl_OKCancel.Padding = New System.Windows.Forms.Padding(4)
        Me.pnl_OKCancel.Size = New System.Drawing.Size(784, 30)
        Me.pnl_OKCancel.TabIndex = 0
        '
        'btn_OK
        '
        Me.btn_OK.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_OK.Location = New System.Drawing.Point(627, 4)
        Me.btn_OK.Name = "btn_OK"
        Me.btn_OK.Size = New System.Drawing.Size(75, 22)
        Me.btn_OK.TabIndex = 3
        Me.btn_OK.Text = "OK"
        Me.btn_OK.UseVisualStyleBackColor = True
        '
        'lbl_Spacer
        '
        Me.lbl_Spacer.Dock = System.Windows.Forms.DockStyle.Right
        Me.lbl_Spacer.Location = New System.Drawing.Point(702, 4)
        Me.lbl_Spacer.Name = "lbl_Spacer"
        Me.lbl_Spacer.Size = New System.Drawing.Size(3, 22)
        Me.lbl_Spacer.TabIndex = 2
        '
        'btn_Cancel
        '
        Me.btn_Cancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_Cancel.Location = New System.Drawing.Point(705, 4)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(75, 22)
        Me.btn_Cancel.TabIndex = 1
        Me.btn_Cancel.Text = "Cancel"
        Me.btn_Cancel.UseVisualStyleBackColor = True
        '
        'pnl_Main
        '
        Me.pnl_Main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pnl_Main.Location = New System.Drawing.Point(0, 0)
        Me.pnl_Main.Margin = New System.Windows.Forms.Padding(0)
        Me.pnl_Main.Name = "pnl_Main"
        Me.pnl_Main.Size = New System.Drawing.Size(784, 532)
        Me.pnl_Main.TabIndex = 1
        '
        'frm_MKBaseform_Edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.pnl_Main)
        Me.Controls.Add(Me.pnl_OKCancel)
        Me.Name = "frm_MKBaseform_Edit"
        Me.pnl_OKCancel.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pnl_OKCancel As FenlaRia.ctl_MKPanel
    Friend WithEvents btn_Cancel As FenlaRia.ctl_MKButton
    Friend WithEvents btn_OK As FenlaRia.ctl_MKButton
    Friend WithEvents lbl_Spacer As FenlaRia.ctl_MKLabel
    Protected WithEvents pnl_Main As FenlaRia.ctl_MKPanel
End Class
