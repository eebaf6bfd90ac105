Imports System.Reflection

Public Class ToolboxTests
  ''' <summary>Every toolbox wrapper and form of RaldeTia is created and shown.</summary>
  <Fact>
  Public Sub Every_Wrapper_Creates_And_Shows()
    Dim types As New List(Of Type)
    For Each t As Type In GetType(ctl_MKDXLabel).Assembly.GetTypes()
      ' Only concrete types with a parameterless constructor and one of the listed name prefixes
      ' qualify. The count check catches a filter that matches too few types.
      If (t.Name.StartsWith("ctl_MKDX") OrElse t.Name.StartsWith("cmp_MKDX") OrElse t.Name.StartsWith("frm_") OrElse t.Name.StartsWith("ctl_")) AndAlso Not t.IsAbstract AndAlso t.GetConstructor(Type.EmptyTypes) IsNot Nothing Then types.Add(t)
    Next
    Assert.True(types.Count > 70, types.Count.ToString())
    Using closer As New DialogCloser(), host As New Form()
      host.Show()
      For Each t As Type In types
        Dim o As Object = Activator.CreateInstance(t)
        ' Forms are shown on their own and disposed at once, and controls go onto the shared host.
        ' Any other type is only disposed, which assumes it implements IDisposable.
        If TypeOf o Is Form Then
          Using f As Form = CType(o, Form)
            f.Show()
            Application.DoEvents()
            Assert.True(f.Visible, t.Name)
          End Using
        ElseIf TypeOf o Is Control Then
          host.Controls.Add(CType(o, Control))
          CType(o, Control).Show()
          Application.DoEvents()
          Assert.True(CType(o, Control).Created, t.Name)
        Else
          CType(o, IDisposable).Dispose()
        End If
      Next
    End Using
  End Sub
End Class
