''' <summary>
''' Acts as a dialog base form whose main area can follow the size of an inserted panel instead of
''' docking. AssignNewPanel turns on AutoResizeByMainPanel, which undocks pnlButtom and pnlMain,
''' then puts the new panel at the top-left of pnlMain and gives pnlMain its size.
''' </summary>
Public Class frm_Baseform_Dialog

    Dim _AutoResizeByMainPanel As Boolean = False
    <System.ComponentModel.Category("")> _
    <System.ComponentModel.Description("aktiviert die automatische Resize-Funktionalität die sich nach dem MainPanel richtet")> _
    <System.ComponentModel.Browsable(True)> _
    Public Property AutoResizeByMainPanel As Boolean
        Get
            Return _AutoResizeByMainPanel
        End Get
        Set(value As Boolean)
            _AutoResizeByMainPanel = value
            If value Then
                pnlButtom.Dock = Windows.Forms.DockStyle.None
                pnlMain.Dock = Windows.Forms.DockStyle.None
            Else
                ' Switching the mode off restores bottom and fill docking, so the panels follow
                ' the form again.
                pnlButtom.Dock = Windows.Forms.DockStyle.Bottom
                pnlMain.Dock = Windows.Forms.DockStyle.Fill
            End If
        End Set
    End Property

    Public Sub AssignNewPanel(ByVal newPanel As ctl_MKDXPanel)
        AutoResizeByMainPanel = True
        newPanel.Parent = pnlMain
        pnlMain.Controls.Add(newPanel)
        newPanel.Location = New Point(0, 0)
        ' This runs after undocking, since a Fill-docked pnlMain would have its size set by the
        ' form instead.
        pnlMain.Size = newPanel.Size
    End Sub

    Private Sub pnlMain_Resize(sender As Object, e As EventArgs) Handles pnlMain.Resize
    End Sub
End Class
