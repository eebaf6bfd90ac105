Imports System.Reflection
Imports DevExpress.XtraGrid.Views.Grid

Public Class GridTests
  Private Shared Function NewTable(rows As Integer) As DataTable
    Dim dt As New DataTable()
    dt.Columns.Add("Name") : dt.Columns.Add("Cat")
    For i As Integer = 0 To rows - 1
      dt.Rows.Add("n" & i, If(i Mod 2 = 0, "even", "odd"))
    Next
    Return dt
  End Function

  ''' <summary>
  ''' Invokes a protected Control method such as OnMouseDown by reflection, so mouse handling runs
  ''' without real input.
  ''' </summary>
  Private Shared Sub Raise(grid As Control, method As String, e As MouseEventArgs)
    GetType(Control).GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {e})
  End Sub

  <Fact>
  Public Sub Grid_Helpers_Selection_Groups_Scrolling_Popup()
    Dim font As New Font("Arial", 13)
    ' The shared default font is set before the grid is shown. Resetting it to Nothing afterwards
    ' must leave the shown grid with that font.
    ctl_MKDXGrid.Default_GridFont = font
    Using frm As New Form() With {.Size = New Size(400, 200)}
      Dim dt As DataTable = NewTable(50)
      Dim grid As New ctl_MKDXGrid() With {.Dock = DockStyle.Fill, .DataSource = dt}
      frm.Controls.Add(grid)
      frm.Show()
      Application.DoEvents()
      ctl_MKDXGrid.Default_GridFont = Nothing
      Assert.Same(font, grid.Font)
      Dim gv As GridView = grid.MainView

      ' Grouping by Cat splits the 50 rows into two groups of 25. Selecting handles 1 and 4 and
      ' the group row -1 yields only the two data rows, in the order 4, 1.
      gv.Columns.Item("Cat").GroupIndex = 0
      grid.ClearSelection()
      gv.SelectRow(1) : gv.SelectRow(4) : gv.SelectRow(-1)
      Assert.Equal({4, 1}, ctl_MKDXGrid.GetGridViewSelectedDataRowHandles(gv))
      Assert.Equal(New Object() {dt.Rows(4), dt.Rows(1)}, ctl_MKDXGrid.GetGridViewSelectedDataRows(gv).ToArray())
      ' Group handle -2 is the odd group, whose first child is row 1. A data row handle such as 3
      ' gives Nothing.
      Dim odd As ArrayList = ctl_MKDXGrid.GetGridViewGroupedChildRows(gv, -2)
      Assert.Equal(25, odd.Count)
      Assert.Same(dt.DefaultView(1), odd(0))
      Assert.Null(ctl_MKDXGrid.GetGridViewGroupedChildRows(gv, 3))

      Dim cell As Rectangle = grid.GetCellDisplayRectangle(0, 1, False)
      Dim p As New Point(cell.X + 5, cell.Y + 5)
      Dim popups As New List(Of Boolean)
      AddHandler grid.E_Allow_Popup, Sub(s, allow) popups.Add(allow)
      ' A left click on a cell allows the popup and a right click on a column header refuses it.
      ' Each click raises E_Allow_Popup once.
      Raise(grid, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, p.X, p.Y, 0))
      Assert.Equal({True}, popups.ToArray())
      Dim header As Rectangle = grid.GetColumnDisplayRectangle(0, False)
      Raise(grid, "OnMouseDown", New MouseEventArgs(MouseButtons.Right, 1, header.X + 5, header.Y + 3, 0))
      Assert.Equal({True, False}, popups.ToArray())

      ' Pressing 25 pixels lower and dragging back up scrolls the view by one row. With
      ' DragScrollOnGridView off, further dragging leaves TopRowIndex unchanged.
      Raise(grid, "OnMouseDown", New MouseEventArgs(MouseButtons.Left, 1, p.X, p.Y + 25, 0))
      Raise(grid, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, p.X, p.Y, 0))
      Assert.Equal(1, gv.TopRowIndex)
      grid.DragScrollOnGridView = False
      Raise(grid, "OnMouseMove", New MouseEventArgs(MouseButtons.Left, 0, p.X, p.Y - 30, 0))
      Assert.Equal(1, gv.TopRowIndex)

      cell = grid.GetCellDisplayRectangle(0, 2, False)
      ' The hand cursor shows over a cell of a listed column and the default cursor over the
      ' header.
      grid.ShowHandInColumns(gv, {"Name"}, New MouseEventArgs(MouseButtons.None, 0, cell.X + 5, cell.Y + 5, 0))
      Assert.Equal(Cursors.Hand, grid.Cursor)
      grid.ShowHandInColumns(gv, {"Name"}, New MouseEventArgs(MouseButtons.None, 0, header.X + 5, header.Y + 3, 0))
      Assert.Equal(Cursors.Default, grid.Cursor)

      ' With the filter active, selecting the row for n3 maps back to data row 3, not to its
      ' visible position.
      gv.ActiveFilterString = "Cat = 'odd'"
      grid.ClearSelection()
      grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CStr(r.Cells("Name").Value) = "n3").Selected = True
      Assert.Equal(New Object() {dt.Rows(3)}, ctl_MKDXGrid.GetGridViewSelectedDataRows(gv).ToArray())
    End Using
  End Sub

  <Fact>
  Public Sub Serializer_Saves_Columns_And_Filters()
    Using grid As New ctl_MKDXGrid() With {.DataSource = NewTable(3)}
      Dim gv As GridView = grid.MainView
      gv.ActiveFilterString = "Cat = 'odd'"
      gv.Columns.Item("Name").Width = 120
      Dim ms As New MemoryStream()
      ' The Columns option writes both column entries with their widths but no filter. The Filters
      ' option, returned as Base64, holds the filter string and the group panel setting but no
      ' column list.
      cls_MKDXGrid_Serializer.SaveLayout(gv, ms, enm_MKDXGrid_Serialize_Options.Columns)
      Dim cols As String = Text.Encoding.UTF8.GetString(ms.ToArray())
      Assert.Contains("<property name=""Columns"" iskey=""true"" value=""2"">", cols)
      Assert.Contains("<property name=""Width"">120</property>", cols)
      Assert.DoesNotContain("ActiveFilterString", cols)
      Dim b64 As String = cls_MKDXGrid_Serializer.SaveLayoutBase64(gv, enm_MKDXGrid_Serialize_Options.Filters)
      Dim filters As String = Text.Encoding.UTF8.GetString(Convert.FromBase64String(b64))
      Assert.Contains("<property name=""ActiveFilterString"">Cat = 'odd'</property>", filters)
      Assert.Contains("<property name=""ShowGroupPanel"">True</property>", filters)
      Assert.DoesNotContain("name=""Columns""", filters)
    End Using
  End Sub
End Class
