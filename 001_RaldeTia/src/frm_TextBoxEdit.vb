''' <summary>
''' Prompts for one value in a dialog whose prompt, caption and starting text come from the
''' constructor; the caller reads what was typed through Input. Pressing OK with an empty box shows
''' a warning and leaves the dialog open unless empty input was allowed.
''' </summary>
Public Class frm_TextBoxEdit

    ''' <param name="Prompt">Value:</param>
    ''' <param name="Caption">Please enter</param>
    ''' <param name="Text">&lt;new value&gt;</param>
    Public Sub New(Optional ByVal Prompt As String = "Value:", Optional ByVal Caption As String = "Please enter", Optional ByVal Text As String = "<new value>", Optional ByVal AllowEmptyInput As Boolean = False)
        InitializeComponent()
        lbl_Prompt.Text = Prompt
        Me.Text = Caption
        ' An empty Text argument keeps the designer's initial text in the box.
        If Text.Length > 0 Then Me.txb_Input.Text = Text
        Me._AllowEmptyInput = AllowEmptyInput
    End Sub

    Public ReadOnly Property Input As String
        Get
            Return Me.txb_Input.Text
        End Get
    End Property

    Private _AllowEmptyInput As Boolean = False
    Private Sub btn_OK_Click(sender As System.Object, e As System.EventArgs) Handles btn_OK.Click
        'check if user has provided input
        If _AllowEmptyInput = False AndAlso Me.txb_Input.Text.Length = 0 Then
            DevExpress.XtraEditors.XtraMessageBox.Show("Please enter a value.", "Empty value", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        ElseIf Me.DialogResult <> DialogResult.OK Then
            Me.DialogResult = DialogResult.OK
        End If

    End Sub

End Class
