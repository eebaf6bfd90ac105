' Turns design-time values into short display strings for a property grid. ColumnNameObject and
' TableNameObject both name this converter in their TypeConverter attribute, so the grid asks it
' how to show them. ConvertTo tests the target type and the value type in a fixed order. A DataSet
' becomes a table count, a list of either wrapper becomes an entry count, and a single wrapper
' becomes its name. Anything else goes to the ExpandableObjectConverter base, which also lets the
' wrappers expand in the grid.
Imports System
Imports System.Globalization
Imports System.ComponentModel
''' <summary>
''' Wraps one column name. ToString returns the raw name, so it gives Nothing until a name is set,
''' as after the parameterless constructor.
''' </summary>
<Serializable(), DefaultProperty("ColumnName"), TypeConverter(GetType(MKBindableTableAdapterTypeConverter))>
Public Class ColumnNameObject
  Public Sub New(ByVal ColumnName As String)
    Me._ColumnName = ColumnName
  End Sub
  Public Sub New()
    Me._ColumnName = Nothing
  End Sub
  Private _ColumnName As String
  Public Property ColumnName As String
    Set(ByVal value As String)
      _ColumnName = value
    End Set
    Get
      Return _ColumnName
    End Get
  End Property

  Public Overrides Function ToString() As String
    Return _ColumnName
  End Function

End Class

''' <summary>
''' Same shape as ColumnNameObject, but holds a table name.
''' </summary>
<Serializable(), DefaultProperty("TableName"), TypeConverter(GetType(MKBindableTableAdapterTypeConverter))>
Public Class TableNameObject
  Public Sub New(ByVal TableName As String)
    Me._TableName = TableName
  End Sub
  Public Sub New()
    Me._TableName = Nothing
  End Sub

  Private _TableName As String
  Public Property TableName As String
    Set(ByVal value As String)
      _TableName = value
    End Set
    Get
      Return _TableName
    End Get
  End Property

  Public Overrides Function ToString() As String
    Return _TableName
  End Function

End Class


Public Class MKBindableTableAdapterTypeConverter
  Inherits ExpandableObjectConverter
  Public Overrides Function ConvertTo(ByVal context As System.ComponentModel.ITypeDescriptorContext, ByVal culture As System.Globalization.CultureInfo, ByVal value As Object, ByVal destinationType As System.Type) As Object
    ' TypeOf is False for Nothing, so a null value never enters this branch. A DataSet with 3
    ' tables shows as (3 DataTables), and one with no tables as (Leeres Dataset).
    If destinationType Is GetType(String) AndAlso TypeOf value Is DataSet Then
      Dim str As String = "(DataSet)"
      If value IsNot Nothing Then
        Dim iCount As Integer = DirectCast(value, DataSet).Tables.Count
        Select Case iCount
          Case 0
            str = "(Leeres Dataset)"
          Case 1
            str = "(1 DataTable)"
          Case Else
            If (iCount > 1) Then
              str = "(" + iCount.ToString + " DataTables)"
            End If
        End Select
      End If
      Return str
    ElseIf (destinationType Is GetType(String) AndAlso TypeOf value Is List(Of ColumnNameObject)) Then
      Dim str As String = "(Auflistung)"
      ' Counts map like the DataSet case: 0 gives (Kein Eintrag), 1 gives (1 Eintrag), 5 gives (5
      ' Einträge). The starting text (Auflistung) is replaced for every possible count.
      Dim iCount = If(value Is Nothing, 0, (DirectCast(value, List(Of ColumnNameObject))).Count)
      Select Case iCount
        Case 0
          str = "(Kein Eintrag)"
        Case 1
          str = "(1 Eintrag)"
        Case Else
          If (iCount > 1) Then
            str = "(" + iCount.ToString + " Einträge)"
          End If
      End Select
      Return str

    ElseIf (destinationType Is GetType(String) AndAlso TypeOf value Is ColumnNameObject) Then
      Return NZ(DirectCast(value, ColumnNameObject).ColumnName, "(New Column)")

    ElseIf (destinationType Is GetType(String) AndAlso TypeOf value Is List(Of TableNameObject)) Then
      ' Same counting rule as the column list, applied to a list of TableNameObject.
      Dim str As String = "(Auflistung)"
      Dim iCount = If(value Is Nothing, 0, (DirectCast(value, List(Of TableNameObject))).Count)
      Select Case iCount
        Case 0
          str = "(Kein Eintrag)"
        Case 1
          str = "(1 Eintrag)"
        Case Else
          If (iCount > 1) Then
            str = "(" + iCount.ToString + " Einträge)"
          End If
      End Select
      Return str

    ElseIf (destinationType Is GetType(String) AndAlso TypeOf value Is TableNameObject) Then
      Return NZ(DirectCast(value, TableNameObject).TableName, "(New Table)")

    Else
      ' Other target types, other value types and Nothing values all get the base converter's
      ' result.
      Return MyBase.ConvertTo(context, culture, value, destinationType)

    End If
  End Function
End Class
