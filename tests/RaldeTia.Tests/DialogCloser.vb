''' <summary>Answers every message box that opens while it lives with its first button, and keeps their texts.</summary>
Public Class DialogCloser
  Implements IDisposable
  Private WithEvents _Timer As New Timer With {.Interval = 50}
  Public ReadOnly Texts As New List(Of String)

  Public Sub New()
    _Timer.Start()
  End Sub

  Private Sub Tick(sender As Object, e As EventArgs) Handles _Timer.Tick
    For Each f As Form In New List(Of Form)(Application.OpenForms.Cast(Of Form)())
      If f.GetType().Name = "MessageBoxForm" Then
        Dim fld As Reflection.FieldInfo = f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Texts.Add(If(fld Is Nothing, f.Text, CStr(fld.GetValue(f))))
        Dim button As Button = f.Controls.OfType(Of Button)().FirstOrDefault()
        If button IsNot Nothing Then button.PerformClick() Else f.Close()
      End If
    Next
  End Sub

  ''' <summary>The control of that name anywhere on the form.</summary>
  Public Shared Function Find(Of T As Control)(ByVal frm As Form, ByVal name As String) As T
    Return CType(frm.Controls.Find(name, True)(0), T)
  End Function

  ''' <summary>Shows the form modally and runs the answer once it is open.</summary>
  Public Shared Function ShowDialogAnswered(ByVal frm As Form, ByVal answer As Action(Of Form)) As DialogResult
    AddHandler frm.Shown, Sub() frm.BeginInvoke(answer, frm)
    Return frm.ShowDialog()
  End Function

  Public Sub Dispose() Implements IDisposable.Dispose
    _Timer.Dispose()
  End Sub
End Class
