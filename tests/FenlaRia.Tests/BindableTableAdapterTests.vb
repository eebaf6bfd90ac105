Imports System.Data.SqlClient

Public Class BindableTableAdapterTests
  ''' <summary>
  ''' Each call builds a fresh database from these statements, so every test starts with rows a, b
  ''' and c, where a and c have cat 'x'. The view therefore yields 2 rows, gp_ItemsByCat returns
  ''' status 1, and gp_SafeDelete returns the number of rows its DELETE removed, which is 0 when the
  ''' row is named 'keep'.
  ''' </summary>
  Private Shared Function Db() As SqlConnection
    Return StandIn.Connect(
      "CREATE TABLE [dbo].[Items] (id int IDENTITY(1,1) PRIMARY KEY, name nvarchar(50) NULL, cat nvarchar(10) NULL)",
      "INSERT INTO Items (name, cat) VALUES ('a', 'x'); INSERT INTO Items (name, cat) VALUES ('b', 'y'); INSERT INTO Items (name, cat) VALUES ('c', 'x')",
      "CREATE VIEW v_Items AS SELECT id, name FROM Items WHERE cat = 'x'",
      "CREATE PROCEDURE [dbo].[gp_ItemsByCat] @cat nvarchar(10) AS SELECT * FROM Items WHERE cat = @cat; RETURN 1",
      "CREATE PROCEDURE [dbo].[gp_SafeDelete] @table nvarchar(100), @column nvarchar(100), @id nvarchar(20), @delete bit AS DELETE FROM Items WHERE id = @id AND name <> 'keep'; RETURN changes()")
  End Function

  Private Shared Function Count(cnn As SqlConnection, where As String) As Long
    ' The condition is pasted into the SQL text unchanged, and COUNT(*) comes back as a Long,
    ' which is why callers compare against 0L and 1L.
    Return cls_MKSQLDataAccess.getScalarValue(cnn, 0, "SELECT COUNT(*) FROM Items WHERE " & where)
  End Function

  <Fact>
  Public Sub Fill_Table_View_Procedure_And_ValueList()
    Using cnn As SqlConnection = Db()
      Dim ta As New cmp_MKBindableTableAdapter(cnn, FillMethod.TableOrView, "Items")
      Dim events As New List(Of String)
      ' Handlers are attached before the first Fill so the event order can be checked: BeforeFill
      ' first, then AfterFill.
      AddHandler ta.BeforeFill, Sub(s, e) events.Add("before")
      AddHandler ta.AfterFill, Sub(s, e) events.Add("after")
      ta.Fill()
      Assert.Equal(3, ta.Table.Rows.Count)
      Assert.Equal({"before", "after"}, events.ToArray())
      ' Once this cancelling handler is attached, Fill must leave the table untouched even though
      ' row 'd' now exists in the database.
      AddHandler ta.BeforeFill, Sub(s, e) e.Cancel = True
      ' Row 'd' gets a NULL cat, so it is not in v_Items and the view below still shows 2 rows.
      cls_MKSQLDataAccess.FireProcedure(cnn, 0, "INSERT INTO Items (name) VALUES ('d')")
      ta.Fill()
      Assert.Equal(3, ta.Table.Rows.Count)   ' cancelled

      Dim view As New cmp_MKBindableTableAdapter(cnn, FillMethod.TableOrView, "[dbo].[v_Items]")
      view.Fill()
      Assert.Equal(2, view.Table.Rows.Count)

      Dim sp As New cmp_MKBindableTableAdapter(cnn, FillMethod.StoredProcedure, "[dbo].[gp_ItemsByCat]")
      sp.Fill("y")
      Assert.Single(sp.Table.Rows)
      Assert.Equal("b", sp.Table.Rows(0)("name"))
      ' GetFillParams gives back the arguments of the last Fill, here the single "y".
      Assert.Equal(New Object() {"y"}, sp.GetFillParams)
      Dim dsFill As New cmp_MKBindableTableAdapter(cnn, FillMethod.StoredProcedure, "[dbo].[gp_ItemsByCat]") With {.Fill_DataSet = True}
      dsFill.Fill("y")
      ' The constraint is added while the table holds only row b, so it can be added without
      ' error.
      dsFill.Table.Constraints.Add(New UniqueConstraint(dsFill.Table.Columns("cat")))
      dsFill.Fill("x")   ' both rows share cat x, so turning constraints back on fails
      dsFill.Table.Constraints.Clear()
      dsFill.Fill("y")
      Assert.Equal("b", dsFill.Table.Rows(0)("name"))   ' a failed fill does not block the next one
      Dim ret As New cls_FillReturn()
      ' The cls_FillReturn argument receives the procedure's RETURN value: 1 for gp_ItemsByCat.
      sp.Fill("x", ret)
      Assert.Equal(2, sp.Table.Rows.Count)
      Assert.Equal(1, ret.ObjValue)

      ' the schema travels through DSStream; a value list fills it from FillString
      Dim list As New cmp_MKBindableTableAdapter()
      list.DSStream = view.DSStream
      Assert.Equal(0, list.Table.Rows.Count)
      Assert.Equal({"id", "name"}, list.Table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).ToArray())
      list.FillString = "1;one;2;two"
      ' No Fill call follows, so the assertions after this line depend on setting FillMethod to
      ' ValueList loading FillString by itself: "1;one;2;two" is read two fields per row against
      ' the columns id and name, giving (1, one) and (2, two).
      list.FillMethod = FillMethod.ValueList
      Assert.Equal(2, list.Table.Rows.Count)
      Assert.Equal("two", list.Table.Rows(1)("name"))
      ' A match moves Position to that row's index, 1 here; a value that is not found returns
      ' False.
      Assert.True(list.SetBindingSourcePosition("name", "two"))
      Assert.Equal(1, list.Position)
      Assert.False(list.SetBindingSourcePosition("name", "three"))

      cls_MKSQLDataAccess.FireProcedure(cnn, 0, "INSERT INTO Items (name, cat) VALUES ('e', 'x')")
      ' ReFresh re-reads the view, which now holds a, c and e.
      view.ReFresh()
      Assert.Equal(3, view.Table.Rows.Count)
    End Using
  End Sub

  <Fact>
  Public Sub Events_Cancel_And_SafeDelete()
    Using cnn As SqlConnection = Db()
      Dim ta As New cmp_MKBindableTableAdapter(cnn, FillMethod.TableOrView, "Items", useSafeDelete:=True, UpdateTables:=New List(Of TableNameObject) From {New TableNameObject("Items")})
      Dim log As New List(Of String)
      Dim keepRows As Boolean = True
      ' While keepRows is True, cancelling the clear makes each Fill add its rows to the old ones
      ' instead of replacing them.
      AddHandler ta.Before_ClearDataTable, Sub(s, e) e.Cancel = keepRows
      AddHandler ta.After_ClearDataTable, Sub(s, e) log.Add("cleared")
      ta.Fill()
      ta.Fill()
      Assert.Equal(6, ta.Table.Rows.Count)   ' the clear was cancelled, so the rows were loaded twice
      keepRows = False
      ta.Fill()
      Assert.Equal(3, ta.Table.Rows.Count)
      ' "cleared" is logged once for each of the three fills, including the two whose clear was
      ' cancelled, so After_ClearDataTable is raised either way.
      Assert.Equal(3, log.Count)

      ' Cancelling in ColumnBeforeUpdate puts back the old value, which is why cat still reads "y"
      ' after "blocked" is assigned.
      AddHandler ta.ColumnBeforeUpdate, Sub(s, e) If e.NewValue.Equals("blocked") Then e.Cancel = True
      AddHandler ta.ColumnAfterUpdate, Sub(s, e) log.Add("col " & e.NewValue.ToString())
      AddHandler ta.RowBeforeUpdate, Sub(s, e) log.Add("row before")
      AddHandler ta.RowAfterUpdate, Sub(s, e) log.Add("row after")
      AddHandler ta.RowBeforeDelete, Sub(s, e) e.Cancel = e.Row("name").Equals("a")
      ' The Original version is read because a deleted row no longer has a current version to
      ' read.
      AddHandler ta.RowAfterDelete, Sub(s, e) log.Add("deleted " & e.Row("name", DataRowVersion.Original).ToString())
      Dim b As DataRow = ta.Table.Select("name = 'b'")(0)
      b("cat") = "blocked"
      Assert.Equal("y", b("cat"))
      b("cat") = "ok"
      Assert.Contains("col ok", log)
      Assert.Contains("row before", log)
      Assert.Contains("row after", log)
      ta.Table.Select("name = 'a'")(0).Delete()
      Assert.Equal(3, ta.Table.Select("", "", DataViewRowState.CurrentRows).Length)   ' cancelled delete is rolled back

      ' This changes only the database; the loaded row still says 'c', so gp_SafeDelete refuses it
      ' at Update time.
      cls_MKSQLDataAccess.FireProcedure(cnn, 0, "UPDATE Items SET name = 'keep' WHERE name = 'c'")
      Dim keep As DataRow = ta.Table.Select("name = 'c'")(0)
      Dim keepId As Object = keep("id")
      keep.Delete()
      ta.Table.Select("name = 'b'")(0).Delete()
      ' RowAfterDelete runs as soon as Delete is called on the row, before Update sends anything
      ' to the database.
      Assert.Contains("deleted b", log)
      ' DialogCloser closes the message box that Update shows for the refused delete and keeps its
      ' text, which the next check compares word for word.
      Using closer As New DialogCloser()
        ta.Update()
        Assert.Equal({vbNewLine & "Ein Datensatz konnte nicht gelöscht werden, er wird bereits verwendet." & vbNewLine}, closer.Texts.ToArray())
      End Using
      Assert.Equal(0L, Count(cnn, "name = 'b'"))
      Assert.Equal(1L, Count(cnn, "name = 'keep'"))   ' gp_SafeDelete refused it
      Assert.Equal({keepId.ToString()}, ta.ErrorIDs.ToArray())
      ' The refused row is restored rather than left marked Deleted, and its id is recorded in
      ' ErrorIDs.
      Assert.Equal(DataRowState.Unchanged, keep.RowState)
    End Using
  End Sub

  <Fact>
  Public Sub Update_Inserts_Changes_Deletes_With_Events()
    Using cnn As SqlConnection = Db()
      Dim ta As New cmp_MKBindableTableAdapter(cnn, FillMethod.TableOrView, "Items", UpdateTables:=New List(Of TableNameObject) From {New TableNameObject("Items")})
      ta.Fill()
      Dim t As DataTable = ta.Table
      Dim added As DataRow = t.NewRow()
      added("name") = "new" : added("cat") = "z"
      t.Rows.Add(added)
      t.Select("name = 'b'")(0)("cat") = "changed"
      t.Select("name = 'c'")(0).Delete()
      ta.Update()
      Assert.Equal(1L, Count(cnn, "name = 'new' AND cat = 'z'"))
      ' The new row's id is compared with the database's, so Update must write the generated
      ' identity back into the DataRow.
      Assert.Equal(CLng(added("id")), cls_MKSQLDataAccess.getScalarValue(cnn, 0, "SELECT id FROM Items WHERE name = 'new'"))
      Assert.Equal(1L, Count(cnn, "name = 'b' AND cat = 'changed'"))
      Assert.Equal(0L, Count(cnn, "name = 'c'"))
    End Using
  End Sub
End Class
