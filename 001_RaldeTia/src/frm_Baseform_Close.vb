''' <summary>
''' Acts as a base form whose close button ends it with a configurable result. CloseButtonText reads
''' and writes the button caption directly, while CloseButtonResult keeps a DialogResult, OK by
''' default, that the click handler assigns before closing.
''' </summary>
Public Class frm_Baseform_Close
    <System.ComponentModel.Category("Close Button")> _
    <System.ComponentModel.Description("Text des Close Button")> _
    <System.ComponentModel.Browsable(True)> _
    Public Property CloseButtonText As String
        Get
            Return btnClose.Text
        End Get
        Set(value As String)
            btnClose.Text = value
        End Set
    End Property

    Dim _CloseButtonResult As DialogResult = Windows.Forms.DialogResult.OK
    <System.ComponentModel.Category("Close Button")> _
    <System.ComponentModel.Description("Rückgabewert für den Close Button")> _
    <System.ComponentModel.Browsable(True)> _
    Public Property CloseButtonResult As DialogResult
        Get
            Return _CloseButtonResult
        End Get
        Set(value As DialogResult)
            _CloseButtonResult = value
        End Set
    End Property

    Private Sub btnClose_Click(sender As Object, e As EventArgs) Handles btnClose.Click
        ' Assigning DialogResult before Close lets a caller of ShowDialog receive the configured
        ' value, such as Cancel when CloseButtonResult was set to Cancel.
        Me.DialogResult = CloseButtonResult
        Me.Close()
    End Sub
End Class
