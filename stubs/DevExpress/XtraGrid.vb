' Stand-in for DevExpress (DevExpress.XtraGrid): a DataGridView that shows its DataSource's rows,
' with a GridView that answers from those rows. Only the members RaldeTia uses.
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo

Namespace DevExpress.XtraGrid
  Public Class ViewOperationEventArgs
    Inherits EventArgs
    Public ReadOnly Property View As BaseView
    Public Sub New(ByVal baseView As BaseView)
      View = baseView
    End Sub
  End Class

  Public Delegate Sub ViewOperationEventHandler(ByVal sender As Object, ByVal e As ViewOperationEventArgs)

  ''' <summary>The views of a grid; removing one raises the grid's ViewRemoved.</summary>
  Public Class ViewCollection
    Inherits CollectionBase
    Private ReadOnly _Grid As GridControl
    Public Sub New(ByVal grid As GridControl)
      _Grid = grid
    End Sub
    Default Public ReadOnly Property Item(ByVal index As Integer) As BaseView
      Get
        Return CType(List(index), BaseView)
      End Get
    End Property
    Public Sub Add(ByVal baseView As BaseView)
      List.Add(baseView)
    End Sub
    Public Sub Remove(ByVal baseView As BaseView)
      List.Remove(baseView)
      _Grid.RaiseViewRemoved(baseView)
    End Sub
  End Class

  ''' <summary>Shows the rows of its main view, narrowed by that view's filter, and its columns.</summary>
  Public Class GridControl
    Inherits DataGridView
    Public Event ViewRemoved As ViewOperationEventHandler
    Public Event Load As EventHandler
    Public ReadOnly Property Views As ViewCollection
    Public Property MainView As BaseView
    Private _DataSource As Object

    Public Shadows Property DataSource As Object
      Get
        Return _DataSource
      End Get
      Set(value As Object)
        _DataSource = value
        ShowRows()
      End Set
    End Property

    Friend Sub ShowRows()
      MyBase.DataSource = If(_DataSource Is Nothing, Nothing, CType(MainView, ColumnView).FilteredRows())
    End Sub

    Protected Overrides Sub OnDataBindingComplete(ByVal e As DataGridViewBindingCompleteEventArgs)
      CType(MainView, ColumnView).ShowColumns()
      MyBase.OnDataBindingComplete(e)
    End Sub

    Public Sub New()
      Views = New ViewCollection(Me)
      MainView = New GridView(Me)
      Views.Add(MainView)
      Me.ReadOnly = True
      AllowUserToAddRows = False
    End Sub

    Friend Sub RaiseViewRemoved(ByVal baseView As BaseView)
      RaiseEvent ViewRemoved(Me, New ViewOperationEventArgs(baseView))
    End Sub

    ''' <summary>The grid's own MouseDown handlers run first, then the views'.</summary>
    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
      MyBase.OnMouseDown(e)
      For Each v As BaseView In Views
        If TypeOf v Is GridView Then CType(v, GridView).RaiseMouseDown(e)
      Next
    End Sub

    Protected Overrides Sub OnCreateControl()
      MyBase.OnCreateControl()
      RaiseEvent Load(Me, EventArgs.Empty)
    End Sub
  End Class
End Namespace

Namespace DevExpress.XtraGrid.Columns
  Public Class GridColumn
    Private _Visible As Boolean = True
    Private _Width As Integer = 75
    ''' <summary>The view whose grid shows the column's visibility and width.</summary>
    Friend View As ColumnView
    Public Property FieldName As String = ""
    Public Property Caption As String = ""
    Public Property VisibleIndex As Integer = -1
    Public Property GroupIndex As Integer = -1

    Public Property Visible As Boolean
      Get
        Return _Visible
      End Get
      Set(value As Boolean)
        _Visible = value
        If View IsNot Nothing Then View.ShowColumns()
      End Set
    End Property

    Public Property Width As Integer
      Get
        Return _Width
      End Get
      Set(value As Integer)
        _Width = value
        If View IsNot Nothing Then View.ShowColumns()
      End Set
    End Property
  End Class

  Public Class GridColumnCollection
    Inherits List(Of GridColumn)
    Public Overloads ReadOnly Property Item(ByVal fieldName As String) As GridColumn
      Get
        Return Find(Function(c) c.FieldName = fieldName)
      End Get
    End Property
    Public Function AddField(ByVal fieldName As String) As GridColumn
      Dim c As New GridColumn With {.FieldName = fieldName, .Caption = fieldName, .VisibleIndex = Count}
      Add(c)
      Return c
    End Function
  End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Base
  Public Class BaseView
    Inherits Component
    Public ReadOnly Property GridControl As GridControl
    Public Sub New(ByVal grid As GridControl)
      GridControl = grid
    End Sub
  End Class

  ''' <summary>Rows of the grid's data source with their columns and an optional row filter.</summary>
  Public Class ColumnView
    Inherits BaseView
    Implements Utils.Serializing.IXtraSerializable
    Public Sub New(ByVal grid As GridControl)
      MyBase.New(grid)
    End Sub

    Private ReadOnly _Columns As New GridColumnCollection
    ''' <summary>Filled from the data source's fields when first read with a data source set.</summary>
    <Utils.Serializing.XtraSerializableProperty()>
    Public ReadOnly Property Columns As GridColumnCollection
      Get
        If _Columns.Count = 0 AndAlso GridControl.DataSource IsNot Nothing Then
          For Each pd As PropertyDescriptor In ListBindingHelper.GetListItemProperties(GridControl.DataSource)
            _Columns.AddField(pd.Name).View = Me
          Next
        End If
        Return _Columns
      End Get
    End Property
    Private _ActiveFilterEnabled As Boolean = True
    Private _ActiveFilterString As String = ""

    <Utils.Serializing.XtraSerializableProperty()>
    Public Property ActiveFilterEnabled As Boolean
      Get
        Return _ActiveFilterEnabled
      End Get
      Set(value As Boolean)
        _ActiveFilterEnabled = value
        GridControl.ShowRows()
      End Set
    End Property

    <Utils.Serializing.XtraSerializableProperty()>
    Public Property ActiveFilterString As String
      Get
        Return _ActiveFilterString
      End Get
      Set(value As String)
        _ActiveFilterString = value
        GridControl.ShowRows()
      End Set
    End Property

    ''' <summary>The rows the grid shows, in its order.</summary>
    Protected Function DataRows() As IList
      Return If(TryCast(CType(GridControl, DataGridView).DataSource, IList), New ArrayList)
    End Function

    ''' <summary>The grid's columns take the visibility and width of the view's columns.</summary>
    Friend Sub ShowColumns()
      For Each c As DataGridViewColumn In GridControl.Columns
        Dim gc As GridColumn = Columns.Item(c.DataPropertyName)
        If gc IsNot Nothing Then
          c.Visible = gc.Visible
          c.Width = gc.Width
        End If
      Next
    End Sub

    ''' <summary>The data rows in data source order, filtered by ActiveFilterString when enabled.</summary>
    Friend Function FilteredRows() As IList
      Dim src As Object = GridControl.DataSource
      Dim list As IList = If(TypeOf src Is IListSource, CType(src, IListSource).GetList(), TryCast(src, IList))
      ' Filtering applies only when the data source is a DataView, and the string is read as an
      ' ADO.NET RowFilter expression. DevExpress filters any data source and reads
      ' ActiveFilterString in its own criteria syntax.
      If TypeOf list Is DataView AndAlso ActiveFilterEnabled AndAlso ActiveFilterString <> "" Then
        Dim dv As DataView = CType(list, DataView)
        Return New DataView(dv.Table, ActiveFilterString, dv.Sort, dv.RowStateFilter)
      End If
      Return If(list, New ArrayList)
    End Function

    Public Overridable Function GetRow(ByVal rowHandle As Integer) As Object
      Dim rows As IList = DataRows()
      If rowHandle < 0 OrElse rowHandle >= rows.Count Then Return Nothing
      Return rows(rowHandle)
    End Function

    Public Sub OnStartSerializing() Implements Utils.Serializing.IXtraSerializable.OnStartSerializing
    End Sub
    Public Sub OnEndSerializing() Implements Utils.Serializing.IXtraSerializable.OnEndSerializing
    End Sub
  End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid
  Public Class GridOptionsView
    Public Property ShowGroupPanel As Boolean = True
    Public Property ShowFooter As Boolean
  End Class

  ''' <summary>
  ''' Data rows have the handles 0, 1, ... in data source order. Columns with a GroupIndex group
  ''' them; group rows have the handles -1, -2, ... in the order they are met.
  ''' </summary>
  Public Class GridView
    Inherits ColumnView
    Private ReadOnly _SelectedGroups As New List(Of Integer)
    Private _Groups As List(Of GroupRow)
    Public Event MouseDown As MouseEventHandler

    Private Class GroupRow
      Public Handle As Integer
      Public Children As New List(Of Integer)
    End Class

    Public Sub New(ByVal grid As GridControl)
      MyBase.New(grid)
    End Sub

    <Utils.Serializing.XtraSerializableProperty()>
    Public ReadOnly Property OptionsView As New GridOptionsView

    Friend Sub RaiseMouseDown(ByVal e As MouseEventArgs)
      RaiseEvent MouseDown(Me, e)
    End Sub

    Public ReadOnly Property IsDraggingState As Boolean
      Get
        ' Always False in this stub, unlike DevExpress, which reports True while a column or
        ' another element is being dragged.
        Return False
      End Get
    End Property

    Public Property LeftCoord As Integer
      Get
        Return GridControl.HorizontalScrollingOffset
      End Get
      Set(value As Integer)
        GridControl.HorizontalScrollingOffset = Math.Max(0, value)
      End Set
    End Property

    Public Property TopRowIndex As Integer
      Get
        Return Math.Max(0, GridControl.FirstDisplayedScrollingRowIndex)
      End Get
      Set(value As Integer)
        If GridControl.Rows.Count > 0 Then GridControl.FirstDisplayedScrollingRowIndex = Math.Min(Math.Max(0, value), GridControl.Rows.Count - 1)
      End Set
    End Property

    ''' <summary>
    ''' Group rows exist only in this bookkeeping, because the underlying DataGridView shows no
    ''' group rows. DevExpress draws them above their data rows.
    ''' </summary>
    Private Function Groups() As List(Of GroupRow)
      _Groups = New List(Of GroupRow)
      Dim groupCols As List(Of GridColumn) = Columns.FindAll(Function(c) c.GroupIndex >= 0)
      groupCols.Sort(Function(a, b) a.GroupIndex.CompareTo(b.GroupIndex))
      Dim rows As IList = DataRows()
      Dim all As New List(Of Integer)
      For i As Integer = 0 To rows.Count - 1
        all.Add(i)
      Next
      If groupCols.Count > 0 Then BuildGroups(Nothing, all, groupCols, 0, rows)
      Return _Groups
    End Function

    Private Sub BuildGroups(ByVal parent As GroupRow, ByVal rowHandles As List(Of Integer), ByVal groupCols As List(Of GridColumn), ByVal level As Integer, ByVal rows As IList)
      Dim keys As New List(Of Object)
      Dim members As New Dictionary(Of Object, List(Of Integer))
      Dim prop As PropertyDescriptor = ListBindingHelper.GetListItemProperties(rows).Find(groupCols(level).FieldName, True)
      For Each h As Integer In rowHandles
        Dim k As Object = If(prop.GetValue(rows(h)), DBNull.Value)
        If Not members.ContainsKey(k) Then keys.Add(k) : members(k) = New List(Of Integer)
        members(k).Add(h)
      Next
      For Each k As Object In keys
        Dim g As New GroupRow With {.Handle = -(_Groups.Count + 1)}
        _Groups.Add(g)
        If parent IsNot Nothing Then parent.Children.Add(g.Handle)
        If level + 1 < groupCols.Count Then
          BuildGroups(g, members(k), groupCols, level + 1, rows)
        Else
          g.Children.AddRange(members(k))
        End If
      Next
    End Sub

    Public Function IsGroupRow(ByVal rowHandle As Integer) As Boolean
      Return rowHandle < 0 AndAlso Groups().Exists(Function(g) g.Handle = rowHandle)
    End Function

    Public Function GetChildRowCount(ByVal groupRowHandle As Integer) As Integer
      Dim g As GroupRow = Groups().Find(Function(x) x.Handle = groupRowHandle)
      Return If(g Is Nothing, 0, g.Children.Count)
    End Function

    Public Function GetChildRowHandle(ByVal groupRowHandle As Integer, ByVal childIndex As Integer) As Integer
      Return Groups().Find(Function(x) x.Handle = groupRowHandle).Children(childIndex)
    End Function

    Public Sub SelectRow(ByVal rowHandle As Integer)
      If rowHandle < 0 Then
        If Not _SelectedGroups.Contains(rowHandle) Then _SelectedGroups.Add(rowHandle)
      ElseIf rowHandle < GridControl.Rows.Count Then
        GridControl.Rows(rowHandle).Selected = True
      End If
    End Sub

    ''' <summary>The selected group rows first, then the selected data rows, as the grid holds them.</summary>
    Public Function GetSelectedRows() As Integer()
      Dim sel As New List(Of Integer)(_SelectedGroups)
      For Each r As DataGridViewRow In GridControl.SelectedRows
        sel.Add(r.Index)
      Next
      Return sel.ToArray()
    End Function

    ''' <summary>
    ''' Only InRowCell, InColumn and Column are set here. InGroupPanel, InGroupRow, InFilterPanel
    ''' and the other flags always stay False, whereas DevExpress sets them from what lies under the
    ''' point.
    ''' </summary>
    Public Function CalcHitInfo(ByVal pt As Point) As GridHitInfo
      Dim ht As DataGridView.HitTestInfo = GridControl.HitTest(pt.X, pt.Y)
      Dim info As New GridHitInfo
      info.InRowCell = ht.Type = DataGridViewHitTestType.Cell
      info.InColumn = ht.Type = DataGridViewHitTestType.ColumnHeader
      If ht.ColumnIndex >= 0 Then
        Dim field As String = GridControl.Columns(ht.ColumnIndex).DataPropertyName
        info.Column = If(Columns.Item(field), New GridColumn With {.FieldName = field})
      End If
      Return info
    End Function
  End Class
End Namespace

Namespace DevExpress.XtraGrid.Views.Grid.ViewInfo
  Public Class GridHitInfo
    Public Property InRowCell As Boolean
    Public Property InColumn As Boolean
    Public Property InColumnPanel As Boolean
    Public Property InFilterPanel As Boolean
    Public Property InGroupColumn As Boolean
    Public Property InGroupPanel As Boolean
    Public Property InGroupRow As Boolean
    Public Property Column As GridColumn
  End Class
End Namespace
