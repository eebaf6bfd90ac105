Imports System.Windows.Forms
Partial Class ctl_MKLabel
  Inherits Label

  Private Sub InitializeComponent()
    Me.SuspendLayout()
    '
    'ctl_MKLabel
    '
    Me.ResumeLayout(False)
  End Sub
End Class
