''' <summary>
''' Shows given text in a memo editor dialog whose close button just closes it; CreateAndShowDialog
''' builds one, shows it modally over an optional owner and disposes it afterwards.
''' </summary>
Public Class frm_MKDXMemoEdit

    Public Sub New(Optional Text As String = "")
        InitializeComponent()
        Me.memo_Main.Text = Text
    End Sub

    Private Sub btn_Close_Click(sender As Object, e As System.EventArgs) Handles btn_Close.Click
        Me.Close()
    End Sub

    Public Shared Sub CreateAndShowDialog(ByVal Text As String, Optional ByVal ParentForm As Form = Nothing)
        Using frm As New frm_MKDXMemoEdit(Text)
            frm.ShowDialog(ParentForm)
        End Using

    End Sub

End Class
