''' <summary>
''' Holds one untyped result value in a property, with no checks.
''' </summary>
Public Class cls_FillReturn
  Private _objValue As Object
  Public Property ObjValue As Object
    Get
      Return _objValue
    End Get
    Set(ByVal value As Object)
      _objValue = value
    End Set
  End Property
End Class
