' Component designer that keeps the designed component cast to cmp_MKBindableTableAdapter;
' DirectCast throws for any other component type.
Imports System.ComponentModel.Design
Imports System.ComponentModel

Public Class cls_MKBindableTableAdapter_Designer
  Inherits ComponentDesigner
  Private _ctl As cmp_MKBindableTableAdapter
  Public Overrides Sub Initialize(ByVal component As IComponent)
    MyBase.Initialize(component)
    _ctl = DirectCast(component, cmp_MKBindableTableAdapter)
  End Sub

End Class
