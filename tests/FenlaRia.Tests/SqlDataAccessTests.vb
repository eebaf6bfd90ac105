Imports System.Data.SqlClient

Public Class SqlDataAccessTests
  Private Shared Function Items() As SqlConnection
    ' Here name is NOT NULL, and b has a NULL cat. gp_Find returns two result sets and status 7;
    ' gp_Add returns status 3.
    Return StandIn.Connect(
      "CREATE TABLE [dbo].[Items] (id int IDENTITY(1,1) PRIMARY KEY, name nvarchar(50) NOT NULL, cat nvarchar(10) NULL)",
      "INSERT INTO Items (name, cat) VALUES ('a', 'x'); INSERT INTO Items (name, cat) VALUES ('b', NULL); INSERT INTO Items (name, cat) VALUES ('c', 'x')",
      "CREATE PROCEDURE [dbo].[gp_Find] @cat nvarchar(10), @min int AS SELECT * FROM Items WHERE cat = @cat AND id >= @min; SELECT COUNT(*) AS total FROM Items; RETURN 7",
      "CREATE PROCEDURE [dbo].[gp_Add] @name nvarchar(50) AS INSERT INTO Items (name) VALUES (@name); RETURN 3")
  End Function

  <Fact>
  Public Sub Queries_Records_And_Scalars()
    Using cnn As SqlConnection = Items()
      ' The array is indexed (column, row): data(0, 2) is the name in the third row, "c", and
      ' data(1, 1) is b's NULL cat.
      Dim data(,) As Object = cls_MKSQLDataAccess.GetRecords(cnn, 0, "SELECT name, cat FROM [dbo].[Items] ORDER BY id")
      Assert.Equal("c", data(0, 2))
      Assert.Equal(DBNull.Value, data(1, 1))
      ' A query that returns no rows gives Nothing, not an empty array.
      Assert.Null(cls_MKSQLDataAccess.GetRecords(cnn, 0, "SELECT TOP 0 * FROM Items"))
      Dim dt As DataTable = cls_MKSQLDataAccess.getDataTable(cnn, 0, True, "SELECT * FROM dbo.Items")
      Assert.Equal(3, dt.Rows.Count)
      Assert.True(dt.Columns("id").AutoIncrement)
      ' With both flags set, the cat values x, NULL and x come back as the single value "x".
      Assert.Equal(New Object() {"x"}, cls_MKSQLDataAccess.GetRecords(dt, "cat", True, True))
      Assert.Equal(3, cls_MKSQLDataAccess.GetRecords(dt.Select(), "cat").Length)
      ' Dimension 1 counts rows, so the three rows give a length of 3.
      Assert.Equal(3, CType(cls_MKSQLDataAccess.GetRecords(dt), Object(,)).GetLength(1))
      Assert.Equal(0, cls_MKSQLDataAccess.getDataTable(cnn, 0, False, "SELECT * FROM Items WHERE id < 0").Rows.Count)
      Using rd As SqlDataReader = cls_MKSQLDataAccess.getDataReader(cnn, 0, "SELECT name FROM Items ORDER BY name DESC")
        Assert.Equal("c", CType(cls_MKSQLDataAccess.GetRecords(rd), Object(,))(0, 0))
      End Using
      Assert.Equal(3L, cls_MKSQLDataAccess.getScalarValue(cnn, 0, "SELECT COUNT(*) FROM Items"))
      ' This overload takes a transaction; Nothing runs the query without one.
      Assert.Equal("b", cls_MKSQLDataAccess.getScalarValue(cnn, Nothing, 0, "SELECT name FROM Items WHERE id = 2"))
      Assert.Throws(Of SqlException)(Function() cls_MKSQLDataAccess.getScalarValue(cnn, 0, "SELECT nope FROM Items"))

      Dim ins As String = cls_MKSQLDataAccess.AddRecord_TextOnly("Items", "name", "O'Neil", "cat", Nothing)
      ' Column and table names get brackets, the quote in O'Neil is doubled, and Nothing becomes
      ' NULL.
      Assert.Equal("INSERT INTO [Items] ([name],[cat]) VALUES ('O''Neil',NULL)", ins)
      Assert.True(cls_MKSQLDataAccess.FireProcedure(cnn, 0, ins))
      ' Column and table lookups ignore case, so "NAME" finds name and "items" finds Items.
      Assert.True(cls_MKSQLDataAccess.HasColumn(dt, "NAME"))
      Assert.False(cls_MKSQLDataAccess.HasColumn(dt.Rows(0), "missing"))
      Dim ds As New DataSet() : ds.Tables.Add("Items")
      Assert.True(cls_MKSQLDataAccess.HasTable(ds, "items"))
      Assert.False(cls_MKSQLDataAccess.HasTable(ds, "other"))
    End Using
  End Sub

  <Fact>
  Public Sub Transactions_And_Stored_Procedures()
    Using cnn As SqlConnection = Items()
      Dim tr As SqlTransaction = cnn.BeginTransaction()
      Assert.True(cls_MKSQLDataAccess.FireProcedure(cnn, 0, "DELETE Items WHERE id = 1", tr))
      ' Statements inside the transaction see the delete; once it is rolled back, the count is 3
      ' again.
      Assert.Equal(2L, cls_MKSQLDataAccess.getScalarValue(cnn, tr, 0, "SELECT COUNT(*) FROM Items"))
      tr.Rollback()
      Assert.Equal(3L, cls_MKSQLDataAccess.getScalarValue(cnn, 0, "SELECT COUNT(*) FROM Items"))

      Dim rv As New cls_MKSQLDataAccess.cls_FiredStoredProcedure_ReturnValue()
      ' "d" fills the procedure's one parameter @name, and rv receives its RETURN value 3.
      Assert.True(cls_MKSQLDataAccess.FireStoredProcedure(cnn, 0, "[dbo].[gp_Add]", "d", rv))
      Assert.Equal(3, rv.ValObject)
      Assert.Equal(4L, cls_MKSQLDataAccess.getScalarValue(cnn, 0, "SELECT COUNT(*) FROM Items"))

      Dim found As DataTable = Nothing
      Dim rv2 As New cls_MKSQLDataAccess.cls_FiredStoredProcedure_ReturnValue()
      ' found is filled through the ByRef argument. With "x" and 2, only row c (cat x, id 3) meets
      ' cat = x AND id >= 2, and the RETURN value 7 goes to rv2.
      cls_MKSQLDataAccess.FireStoredProcedure_ReturnDT(cnn, 0, found, "[dbo].[gp_Find]", Nothing, "x", 2, rv2)
      Assert.Single(found.Rows)
      Assert.Equal("c", found.Rows(0)("name"))
      Assert.Equal(7, rv2.ValObject)
      Dim ds As DataSet = Nothing
      cls_MKSQLDataAccess.FireStoredProcedure_ReturnDS(cnn, 0, ds, "[dbo].[gp_Find]", Nothing, "x", 1)
      Assert.Equal(2, ds.Tables.Count)
      Assert.Equal(2, ds.Tables(0).Rows.Count)
      ' The DataSet holds both result sets. The count is 4 because gp_Add added row d earlier in
      ' this test.
      Assert.Equal(4L, ds.Tables(1).Rows(0)("total"))
    End Using
  End Sub
End Class
