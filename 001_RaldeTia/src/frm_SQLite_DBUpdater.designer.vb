<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_SQLite_DBUpdater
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
        Me.pb_Progress = New RaldeTia.ctl_MKDXProgressBarControl()
        Me.lbl_Update = New RaldeTia.ctl_MKDXLabel()
        CType(Me.pb_Progress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_Progress
        '
        Me.pb_Progress.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pb_Progress.Location = New System.Drawing.Point(6, 32)
        Me.pb_Progress.Name = "pb_Progress"
        Me.pb_Progress.Size = New System.Drawing.Size(621, 18)
        Me.pb_Progress.TabIndex = 0
        '
        'lbl_Update
        '
        Me.lbl_Update.Location = New System.Drawing.Point(6, 5)
        Me.lbl_Update.Name = "lbl_Update"
        Me.lbl_Update.Size = New System.Drawing.Size(169, 13)
        Me.lbl_Update.TabIndex = 1
        Me.lbl_Update.Text = "Updating Database (%0% / %1%)"
        '
        'frm_SQLite_DBUpdater
        '
        Me.ClientSize = New System.Drawing.Size(634, 57)
        Me.Controls.Add(Me.lbl_Update)
        Me.Controls.Add(Me.pb_Progress)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "frm_SQLite_DBUpdater"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        CType(Me.pb_Progress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pb_Progress As RaldeTia.ctl_MKDXProgressBarControl
    Friend WithEvents lbl_Update As RaldeTia.ctl_MKDXLabel
End Class
