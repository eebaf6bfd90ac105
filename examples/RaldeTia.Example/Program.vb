Imports System.Drawing
Imports System.Windows.Forms

''' <summary>
''' A text edit bound to a label that turns bold while the text differs from its original value,
''' and a button that asks for a new value with frm_TextBoxEdit.
''' </summary>
Public Class Program
  Public Shared Sub Main()
    Dim frm As New Form With {.Text = "RaldeTia example", .Size = New Size(360, 140)}
    Dim lbl As New RaldeTia.ctl_MKDXLabel With {.Text = "Name:", .Location = New Point(10, 15)}
    Dim edit As New RaldeTia.ctl_MKDXTextEdit With {.Location = New Point(110, 12), .Width = 200, .EditValue = "Guybrush"}
    Dim btn As New RaldeTia.ctl_MKDXSimpleButton With {.Text = "Ask...", .Location = New Point(110, 45)}
    edit.MKEditValue_Compare = edit.EditValue
    edit.MKEnable_EditValue_Compare = True
    lbl.MKBoundControl1 = edit
    AddHandler btn.Click, Sub()
                            Using ask As New RaldeTia.frm_TextBoxEdit("Name:", "New name", edit.Text)
                              If ask.ShowDialog(frm) = DialogResult.OK Then edit.EditValue = ask.Input
                            End Using
                          End Sub
    frm.Controls.AddRange({lbl, edit, btn})
    Application.Run(frm)
  End Sub
End Class
