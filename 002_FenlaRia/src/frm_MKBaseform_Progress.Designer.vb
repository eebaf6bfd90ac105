<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_MKBaseform_Progress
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
            Me.pb_Progress = New FenlaRia.ctl_MKProgressBar()
            Me.lbl_Progress = New FenlaRia.ctl_MKLabel()
            Me.gb_Log = New FenlaRia.ctl_MKGroupBox()
            Me.txb_Log = New FenlaRia.ctl_MKTextBox()
            Me.pnl_Progress = New FenlaRia.ctl_MKPanel()
            Me.lbl_Spacer = New FenlaRia.ctl_MKLabel()
            Me.btn_Cancel = New FenlaRia.ctl_MKButton()
            Me.gb_Log.SuspendLayout()
            Me.pnl_Progress.SuspendLayout()
            Me.SuspendLayout()
            '
            'pb_Progress
            '
            Me.pb_Progress.Dock = System.Windows.Forms.DockStyle.Fill
            Me.pb_Progress.Location = New System.Drawing.Point(0, 0)
            Me.pb_Progress.Name = "pb_Progress"
            Me.pb_Progress.Size = New System.Drawing.Size(345, 22)
            Me.pb_Progress.TabIndex = 0
            '
            'lbl_Progress
            '
            Me.lbl_Progress.Dock = System.Windows.Forms.DockStyle.Top
            Me.lbl_Progress.Location = New System.Drawing.Point(0, 0)
            Me.lbl_Progress.Name = "lbl_Progress"
            Me.lbl_Progress.Size = New System.Drawing.Size(398, 20)
            Me.lbl_Progress.TabIndex = 1
            Me.lbl_Progress.Text = "Please wait ({0} of {1})..."
            Me.lbl_Progress.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
            Me.lbl_Progress.TipText = Nothing
            '
            'gb_Log
            '
            Me.gb_Log.Controls.Add(Me.txb_Log)
            Me.gb_Log.Dock = System.Windows.Forms.DockStyle.Fill
            Me.gb_Log.Location = New System.Drawing.Point(0, 42)
            Me.gb_Log.Name = "gb_Log"
            Me.gb_Log.Size = New System.Drawing.Size(398, 56)
            Me.gb_Log.TabIndex = 2
            Me.gb_Log.TabStop = False
            Me.gb_Log.TipText = Nothing
            '
            'txb_Log
            '
            Me.txb_Log.BackColor = System.Drawing.SystemColors.ControlLightLight
            Me.txb_Log.BorderStyle = System.Windows.Forms.BorderStyle.None
            Me.txb_Log.Dock = System.Windows.Forms.DockStyle.Fill
            Me.txb_Log.Location = New System.Drawing.Point(3, 16)
            Me.txb_Log.Multiline = True
            Me.txb_Log.Name = "txb_Log"
            Me.txb_Log.ReadOnly = True
            Me.txb_Log.Size = New System.Drawing.Size(392, 37)
            Me.txb_Log.TabIndex = 0
            Me.txb_Log.TipText = Nothing
            '
            'pnl_Progress
            '
            Me.pnl_Progress.Controls.Add(Me.pb_Progress)
            Me.pnl_Progress.Controls.Add(Me.lbl_Spacer)
            Me.pnl_Progress.Controls.Add(Me.btn_Cancel)
            Me.pnl_Progress.Dock = System.Windows.Forms.DockStyle.Top
            Me.pnl_Progress.Location = New System.Drawing.Point(0, 20)
            Me.pnl_Progress.Name = "pnl_Progress"
            Me.pnl_Progress.Size = New System.Drawing.Size(398, 22)
            Me.pnl_Progress.TabIndex = 1
            Me.pnl_Progress.TipText = Nothing
            '
            'lbl_Spacer
            '
            Me.lbl_Spacer.Dock = System.Windows.Forms.DockStyle.Right
            Me.lbl_Spacer.Location = New System.Drawing.Point(345, 0)
            Me.lbl_Spacer.Name = "lbl_Spacer"
            Me.lbl_Spacer.Size = New System.Drawing.Size(3, 22)
            Me.lbl_Spacer.TabIndex = 1
            Me.lbl_Spacer.TipText = Nothing
            '
            'btn_Cancel
            '
            Me.btn_Cancel.AutoSize = True
            Me.btn_Cancel.Dock = System.Windows.Forms.DockStyle.Right
            Me.btn_Cancel.Location = New System.Drawing.Point(348, 0)
            Me.btn_Cancel.Name = "btn_Cancel"
            Me.btn_Cancel.Size = New System.Drawing.Size(50, 22)
            Me.btn_Cancel.TabIndex = 2
            Me.btn_Cancel.Text = "&Cancel"
            Me.btn_Cancel.TipText = Nothing
            Me.btn_Cancel.UseVisualStyleBackColor = True
            '
            'frm_MKBaseform_Progress
            '
            Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
            Me.BackColor = System.Drawing.SystemColors.ControlLightLight
            Me.ClientSize = New System.Drawing.Size(398, 98)
            Me.ControlBox = False
            Me.Controls.Add(Me.gb_Log)
            Me.Controls.Add(Me.pnl_Progress)
            Me.Controls.Add(Me.lbl_Progress)
            Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
            Me.Name = "frm_MKBaseform_Progress"
            Me.ShowInTaskbar = False
            Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
            Me.TopMost = True
            Me.gb_Log.ResumeLayout(False)
            Me.gb_Log.PerformLayout()
            Me.pnl_Progress.ResumeLayout(False)
            Me.pnl_Progress.PerformLayout()
            Me.ResumeLayout(False)

        End Sub
        Friend WithEvents pb_Progress As FenlaRia.ctl_MKProgressBar
        Friend WithEvents lbl_Progress As FenlaRia.ctl_MKLabel
        Friend WithEvents gb_Log As FenlaRia.ctl_MKGroupBox
        Friend WithEvents txb_Log As FenlaRia.ctl_MKTextBox
        Friend WithEvents pnl_Progress As FenlaRia.ctl_MKPanel
        Friend WithEvents lbl_Spacer As FenlaRia.ctl_MKLabel
        Friend WithEvents btn_Cancel As FenlaRia.ctl_MKButton
End Class
