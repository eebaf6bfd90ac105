<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_MKGenericLogin
    Inherits frm_MKBaseform_Edit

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
        Me.lbl_Server = New FenlaRia.ctl_MKLabel
        Me.txb_Server = New FenlaRia.ctl_MKTextBox
        Me.lbl_User = New FenlaRia.ctl_MKLabel
        Me.lbl_Pass = New FenlaRia.ctl_MKLabel
        Me.txb_User = New FenlaRia.ctl_MKTextBox
        Me.txb_Pass = New FenlaRia.ctl_MKTextBox
        Me.lbl_Database = New FenlaRia.ctl_MKLabel
        Me.cmb_Database = New FenlaRia.ctl_MKComboBox
        Me.pnl_Main.SuspendLayout()
        Me.SuspendLayout()
        '
        'pnl_Main
        '
        Me.pnl_Main.Controls.Add(Me.cmb_Database)
        Me.pnl_Main.Controls.Add(Me.txb_Pass)
        Me.pnl_Main.Controls.Add(Me.txb_User)
        Me.pnl_Main.Controls.Add(Me.txb_Server)
        Me.pnl_Main.Controls.Add(Me.lbl_Database)
        Me.pnl_Main.Controls.Add(Me.lbl_Pass)
        Me.pnl_Main.Controls.Add(Me.lbl_User)
        Me.pnl_Main.Controls.Add(Me.lbl_Server)
        Me.pnl_Main.Size = New System.Drawing.Size(420, 97)
        '
        'lbl_Server
        '
        Me.lbl_Server.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lbl_Server.Location = New System.Drawing.Point(4, 4)
        Me.lbl_Server.Name = "lbl_Server"
        Me.lbl_Server.Size = New System.Drawing.Size(100, 20)
        Me.lbl_Server.TabIndex = 0
        Me.lbl_Server.Text = "Server:"
        Me.lbl_Server.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txb_Server
        '
        Me.txb_Server.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txb_Server.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txb_Server.Location = New System.Drawing.Point(107, 4)
        Me.txb_Server.Name = "txb_Server"
        Me.txb_Server.Size = New System.Drawing.Size(309, 20)
        Me.txb_Server.TabIndex = 1
        '
        'lbl_User
        '
        Me.lbl_User.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lbl_User.Location = New System.Drawing.Point(4, 27)
        Me.lbl_User.Name = "lbl_User"
        Me.lbl_User.Size = New System.Drawing.Size(100, 20)
        Me.lbl_User.TabIndex = 0
        Me.lbl_User.Text = "User Name:"
        Me.lbl_User.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lbl_Pass
        '
        Me.lbl_Pass.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lbl_Pass.Location = New System.Drawing.Point(4, 50)
        Me.lbl_Pass.Name = "lbl_Pass"
        Me.lbl_Pass.Size = New System.Drawing.Size(100, 20)
        Me.lbl_Pass.TabIndex = 0
        Me.lbl_Pass.Text = "Password:"
        Me.lbl_Pass.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txb_User
        '
        Me.txb_User.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txb_User.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txb_User.Location = New System.Drawing.Point(107, 27)
        Me.txb_User.Name = "txb_User"
        Me.txb_User.Size = New System.Drawing.Size(309, 20)
        Me.txb_User.TabIndex = 1
        '
        'txb_Pass
        '
        Me.txb_Pass.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.txb_Pass.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txb_Pass.Location = New System.Drawing.Point(107, 50)
        Me.txb_Pass.Name = "txb_Pass"
        Me.txb_Pass.Size = New System.Drawing.Size(309, 20)
        Me.txb_Pass.TabIndex = 1
        '
        'lbl_Database
        '
        Me.lbl_Database.BackColor = System.Drawing.SystemColors.ControlLight
        Me.lbl_Database.Location = New System.Drawing.Point(4, 73)
        Me.lbl_Database.Name = "lbl_Database"
        Me.lbl_Database.Size = New System.Drawing.Size(100, 20)
        Me.lbl_Database.TabIndex = 0
        Me.lbl_Database.Text = "Database:"
        Me.lbl_Database.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'cmb_Database
        '
        Me.cmb_Database.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmb_Database.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmb_Database.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.cmb_Database.FormattingEnabled = True
        Me.cmb_Database.Location = New System.Drawing.Point(107, 73)
        Me.cmb_Database.Name = "cmb_Database"
        Me.cmb_Database.Size = New System.Drawing.Size(309, 21)
        Me.cmb_Database.TabIndex = 2
        '
        'frm_MKGenericLogin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(420, 127)
        Me.Name = "frm_MKGenericLogin"
        Me.Text = "Login"
        Me.pnl_Main.ResumeLayout(False)
        Me.pnl_Main.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lbl_Server As FenlaRia.ctl_MKLabel
    Friend WithEvents txb_Server As FenlaRia.ctl_MKTextBox
    Friend WithEvents txb_Pass As FenlaRia.ctl_MKTextBox
    Friend WithEvents txb_User As FenlaRia.ctl_MKTextBox
    Friend WithEvents lbl_Pass As FenlaRia.ctl_MKLabel
    Friend WithEvents lbl_User As FenlaRia.ctl_MKLabel
    Friend WithEvents lbl_Database As FenlaRia.ctl_MKLabel
    Friend WithEvents cmb_Database As FenlaRia.ctl_MKComboBox

End Class
