Partial Class frm_MKDXBaseForm

    Private Sub InitializeComponent()
        Me.SuspendLayout()
        '
        'frm_MKDXBaseForm
        '
        Me.ClientSize = New System.Drawing.Size(284, 262)
        Me.KeyPreview = True
        Me.Name = "frm_MKDXBaseForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)

    End Sub
End Class
