''' <summary>
''' Wraps DevExpress XtraMessageBox so callers get skinned message boxes using the WinForms button,
''' icon and default-button enums.
''' </summary>
Public Class cls_MKDXHelper

    Public Shared Function MessageBox(ByVal Text As String, ByVal Caption As String, ByVal Buttons As System.Windows.Forms.MessageBoxButtons, ByVal MessageBoxIcon As System.Windows.Forms.MessageBoxIcon, Optional ByVal MessageBoxDefaultButton As System.Windows.Forms.MessageBoxDefaultButton = System.Windows.Forms.MessageBoxDefaultButton.Button1) As System.Windows.Forms.DialogResult
        Return DevExpress.XtraEditors.XtraMessageBox.Show(Text, Caption, Buttons, MessageBoxIcon, MessageBoxDefaultButton)
    End Function

    ''' <param name="ex">Exception</param>
    ''' <param name="Text">"An unexpected Error occured: "</param>
    ''' <param name="Caption">"" </param>
    Public Shared Function ExceptionMessageBox(ByRef ex As Exception, Optional ByVal Text As String = "An unexpected Error occured: ", Optional ByVal Caption As String = "") As System.Windows.Forms.DialogResult
        ' The shown text is Text, the exception message and the stack trace joined with no
        ' separator, with only an OK button and an exclamation icon.
        Return DevExpress.XtraEditors.XtraMessageBox.Show(Text & ex.Message & ex.StackTrace, Caption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
    End Function

End Class
