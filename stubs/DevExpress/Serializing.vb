' Stand-in for DevExpress (DevExpress.Utils.Serializing): writes the properties it is given as XML.
' Only the members RaldeTia uses, some of them reached by reflection under these names.
Imports System.ComponentModel
Imports System.Xml

Namespace DevExpress.Utils.Serializing
  Public Interface IXtraSerializable
    Sub OnStartSerializing()
    Sub OnEndSerializing()
  End Interface

  <AttributeUsage(AttributeTargets.Property)>
  Public Class XtraSerializableProperty
    Inherits Attribute
  End Class

  <Flags>
  Public Enum XtraSerializationFlags
    None = 0
  End Enum

  ''' <summary>One serialized property: a value, or child properties for objects and collections.</summary>
  Public Class XtraPropertyInfo
    Public Property Name As String
    Public Property Value As Object
    Public Property IsKey As Boolean
    Public ReadOnly Property ChildProperties As New XtraPropertyInfoCollection
    Public Sub New(ByVal name As String, ByVal value As Object, Optional ByVal isKey As Boolean = False)
      Me.Name = name : Me.Value = value : Me.IsKey = isKey
    End Sub
  End Class

  Public Class XtraPropertyInfoCollection
    Inherits List(Of XtraPropertyInfo)
  End Class

  Public Class XmlXtraSerializer
    Public Sub Serialize(ByVal stream As IO.Stream, ByVal props As XtraPropertyInfoCollection, ByVal appName As String)
      Using w As XmlWriter = XmlWriter.Create(stream, New XmlWriterSettings With {.Indent = True, .CloseOutput = False})
        w.WriteStartElement("XtraSerializer")
        w.WriteAttributeString("version", "1.0")
        w.WriteAttributeString("application", appName)
        WriteProps(w, props)
        w.WriteEndElement()
      End Using
    End Sub

    Private Shared Sub WriteProps(ByVal w As XmlWriter, ByVal props As XtraPropertyInfoCollection)
      For Each p As XtraPropertyInfo In props
        w.WriteStartElement("property")
        w.WriteAttributeString("name", p.Name)
        If p.IsKey Then w.WriteAttributeString("iskey", "true")
        If p.IsKey Then w.WriteAttributeString("value", p.ChildProperties.Count.ToString())
        If p.Value IsNot Nothing Then w.WriteString(Convert.ToString(p.Value, Globalization.CultureInfo.InvariantCulture))
        WriteProps(w, p.ChildProperties)
        w.WriteEndElement()
      Next
    End Sub
  End Class
End Namespace

Namespace DevExpress.Utils.Serializing.Helpers
  Public Class SerializablePropertyDescriptorPair
    Public ReadOnly Property [Property] As PropertyDescriptor
    Public ReadOnly Property Attribute As XtraSerializableProperty
    Public Sub New(ByVal prop As PropertyDescriptor, ByVal attr As XtraSerializableProperty)
      [Property] = prop : Attribute = attr
    End Sub
  End Class

  ''' <summary>Turns the properties of an object into XtraPropertyInfo entries.</summary>
  Public Class SerializeHelper
    Private ReadOnly _RootObject As Object
    Public Sub New(ByVal rootObject As Object)
      _RootObject = rootObject
    End Sub

    Private Function GetXtraSerializableProperty(ByVal obj As Object, ByVal prop As PropertyDescriptor) As XtraSerializableProperty
      If prop Is Nothing Then Return Nothing
      Return TryCast(prop.Attributes(GetType(XtraSerializableProperty)), XtraSerializableProperty)
    End Function

    Private Sub SerializeProperty(ByVal store As XtraPropertyInfoCollection, ByVal obj As Object, ByVal pair As SerializablePropertyDescriptorPair, ByVal parentFlags As XtraSerializationFlags, ByVal options As Object)
      If pair.Property Is Nothing OrElse store.Exists(Function(p) p.Name = pair.Property.Name) Then Return
      store.Add(ToInfo(pair.Property.Name, pair.Property.GetValue(obj)))
    End Sub

    Private Shared Function ToInfo(ByVal name As String, ByVal value As Object) As XtraPropertyInfo
      If value Is Nothing OrElse TypeOf value Is String OrElse value.GetType().IsPrimitive OrElse value.GetType().IsEnum Then
        Return New XtraPropertyInfo(name, value)
      End If
      If TypeOf value Is IEnumerable Then
        Dim info As New XtraPropertyInfo(name, Nothing, True)
        Dim i As Integer = 0
        For Each item As Object In CType(value, IEnumerable)
          i += 1
          info.ChildProperties.Add(ToInfo("Item" & i, item))
        Next
        Return info
      End If
      Dim obj As New XtraPropertyInfo(name, Nothing)
      ' Every property that TypeDescriptor finds on a nested object is written, marked or not,
      ' unlike DevExpress, which writes only properties marked XtraSerializableProperty.
      For Each pd As PropertyDescriptor In TypeDescriptor.GetProperties(value)
        obj.ChildProperties.Add(ToInfo(pd.Name, pd.GetValue(value)))
      Next
      Return obj
    End Function
  End Class
End Namespace
