' Serializes a chosen subset of a DevExpress ColumnView's layout properties as XML, either into a
' caller's stream or as a Base64 string. GetFilterProps turns the option flags into a list of
' property descriptors. It then calls non-public SerializeHelper methods through reflection to
' fill an XtraPropertyInfoCollection, which the inherited XmlXtraSerializer writes under the root
' name View. The view's OnStartSerializing and OnEndSerializing calls bracket the reading of the
' properties.
Imports System.ComponentModel
Imports System.IO
Imports DevExpress.Utils.Serializing
Imports DevExpress.Utils.Serializing.Helpers
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Base

Public Class cls_MKDXGrid_Serializer
    Inherits XmlXtraSerializer

    ''' <summary>
    ''' Serializes into an in-memory stream and encodes the whole buffer, so the Object returned is
    ''' always a Base64 String.
    ''' </summary>
    Public Shared Function SaveLayoutBase64(ByVal view As ColumnView, Options As enm_MKDXGrid_Serialize_Options) As Object
        Dim ms As New MemoryStream
        Dim Serializer As New cls_MKDXGrid_Serializer
        Serializer.Serialize(ms, Serializer.GetFilterProps(view, Options), "View")
        Return Convert.ToBase64String(ms.ToArray)
    End Function
    Public Shared Sub SaveLayout(ByVal view As ColumnView, ByVal stream As Stream, Options As enm_MKDXGrid_Serialize_Options)
        Dim Serializer As New cls_MKDXGrid_Serializer
        Serializer.Serialize(stream, Serializer.GetFilterProps(view, Options), "View")
    End Sub

    ''' <summary>
    ''' Each flag is tested with a bitwise And, so Columns and Filters can be combined; with neither
    ''' set, no descriptor is added and an empty collection is returned.
    ''' </summary>
    Protected Function GetFilterProps(ByVal view As ColumnView, Options As enm_MKDXGrid_Serialize_Options) As XtraPropertyInfoCollection
        Dim propCollection As New XtraPropertyInfoCollection()
        Dim propertyDescriptors As PropertyDescriptorCollection
        Dim includedDescriptors As New ArrayList()

        propertyDescriptors = TypeDescriptor.GetProperties(view)
        'DoubleChecked
        If (Options And enm_MKDXGrid_Serialize_Options.Columns) = enm_MKDXGrid_Serialize_Options.Columns Then
            includedDescriptors.Add(propertyDescriptors.Find("Columns", False))
            includedDescriptors.Add(propertyDescriptors.Find("GroupedColumns", False))
            includedDescriptors.Add(propertyDescriptors.Find("VisibleColumns", False))
            includedDescriptors.Add(propertyDescriptors.Find("IsShowFilterPanel", False))
            includedDescriptors.Add(propertyDescriptors.Find("OptionsView", False))
            includedDescriptors.Add(propertyDescriptors.Find("SortedColumns", False))
            includedDescriptors.Add(propertyDescriptors.Find("Columns", False))
            includedDescriptors.Add(propertyDescriptors.Find("SortInfo", False))
        End If
        'doublechecked
        If (Options And enm_MKDXGrid_Serialize_Options.Filters) = enm_MKDXGrid_Serialize_Options.Filters Then
            includedDescriptors.Add(propertyDescriptors.Find("OptionsView", False))
            includedDescriptors.Add(propertyDescriptors.Find("ActiveFilterEnabled", False))
            includedDescriptors.Add(propertyDescriptors.Find("ActiveFilterString", False))
            includedDescriptors.Add(propertyDescriptors.Find("MRUFilters", False))
            includedDescriptors.Add(propertyDescriptors.Find("ActiveFilter", False))
        End If

        ' Both methods are looked up by name among SerializeHelper's non-public instance members;
        ' if either name is absent, GetMethod returns Nothing and the Invoke calls below throw.
        Dim method As System.Reflection.MethodInfo = GetType(SerializeHelper).GetMethod("SerializeProperty", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)
        Dim getxsp As System.Reflection.MethodInfo = GetType(SerializeHelper).GetMethod("GetXtraSerializableProperty", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)
        Dim helper As New SerializeHelper(view)
        ' The cast requires the view to implement IXtraSerializable, and OnEndSerializing is
        ' reached only if no property throws during the loop.
        CType(view, IXtraSerializable).OnStartSerializing()
        For Each propertyDescriptor As PropertyDescriptor In includedDescriptors
            ' Each descriptor is paired with its serialization attribute from the helper, then
            ' SerializeProperty appends the property's serialized form to propCollection with no
            ' extra flags.
            Dim xprop As XtraSerializableProperty = TryCast(getxsp.Invoke(helper, New Object() {view, propertyDescriptor}), XtraSerializableProperty)
            Dim objs As New SerializablePropertyDescriptorPair(propertyDescriptor, xprop)
            method.Invoke(helper, New Object() {propCollection, view, objs, XtraSerializationFlags.None, Nothing})
        Next
        CType(view, IXtraSerializable).OnEndSerializing()
        Return propCollection
    End Function
End Class
