Imports System.Data.SQLite

Public Class SQLiteTests
  Private Shared Function NewDb() As String
    ' The "N" format gives a GUID of 32 hex digits with no hyphens, so each test gets its own new
    ' database file in the temp folder.
    Dim p As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".sqlite")
    SQLiteConnection.CreateFile(p)
    Return p
  End Function

  <Fact>
  Public Sub DataAccess_Runs_Statements_Transactions_Settings()
    Dim cnn As SQLiteConnection = cls_MKSQLiteDataAccess.CreateConnection(NewDb())
    ' CreateConnection hands back a closed connection. FireProcedure opens it for the statement
    ' and closes it again, so the state is Closed both before and after.
    Assert.Equal(ConnectionState.Closed, cnn.State)
    Assert.True(cls_MKSQLiteDataAccess.FireProcedure(cnn, 0, "CREATE TABLE tbl_Settings (id_Settings INTEGER PRIMARY KEY AUTOINCREMENT, Key TEXT, Value TEXT)"))
    Assert.Equal(ConnectionState.Closed, cnn.State)

    ' a transaction on a connection the caller holds open, rolled back
    Assert.True(cls_MKSQLiteDataAccess.OpenConnection(cnn))
    ' OpenConnection returns True only if it opened the connection itself; on a connection that is
    ' already open it returns False. CloseConnection behaves the same way.
    Assert.False(cls_MKSQLiteDataAccess.OpenConnection(cnn))
    Dim tr As SQLiteTransaction = cnn.BeginTransaction()
    cls_MKSQLiteDataAccess.FireProcedure(cnn, 0, "INSERT INTO tbl_Settings (Key, Value) VALUES ('a', '1')", tr)
    tr.Rollback()
    ' A connection the caller opened stays open after FireProcedure, so the transaction can be
    ' rolled back on it.
    Assert.Equal(ConnectionState.Open, cnn.State)
    Assert.True(cls_MKSQLiteDataAccess.CloseConnection(cnn))
    Assert.False(cls_MKSQLiteDataAccess.CloseConnection(cnn))
    Assert.Equal(0L, cls_MKSQLiteDataAccess.FireProcedureReturnScalar(cnn, 0, "SELECT COUNT(*) FROM tbl_Settings"))

    cls_MKSQLiteDataAccess.SetSetting(cnn, 0, "Theme", "Dark")
    ' Writing a key that already exists updates its row instead of adding a second one, so the
    ' count stays at 1.
    cls_MKSQLiteDataAccess.SetSetting(cnn, 0, "Theme", "Light")
    Assert.Equal("Light", cls_MKSQLiteDataAccess.GetSetting(cnn, 0, "Theme"))
    Assert.Equal(1L, cls_MKSQLiteDataAccess.FireProcedureReturnScalar(cnn, 0, "SELECT COUNT(*) FROM tbl_Settings"))
    Assert.Null(cls_MKSQLiteDataAccess.GetSetting(cnn, 0, "Missing"))
    Assert.Throws(Of SQLiteException)(Sub() cls_MKSQLiteDataAccess.SetSetting(cnn, 0, "Theme", "Dark", Nothing, "tbl_Missing"))
    ' A failing query makes FireProcedureReturnScalar return Nothing, whereas FireProcedure lets
    ' the SQLiteException through.
    Assert.Null(cls_MKSQLiteDataAccess.FireProcedureReturnScalar(cnn, 0, "SELECT * FROM no_such_table"))
    Assert.Throws(Of SQLiteException)(Function() cls_MKSQLiteDataAccess.FireProcedure(cnn, 0, "bogus statement"))

    ' with schema the key is loaded, so a refill into the same table replaces rather than appends
    Dim dt As DataTable = cls_MKSQLiteDataAccess.FireProcedureReturnDT(cnn, 0, True, "SELECT * FROM tbl_Settings")
    Assert.Single(dt.PrimaryKey)
    cls_MKSQLiteDataAccess.FireProcedureReturnDT(cnn, 0, True, "SELECT * FROM tbl_Settings", dt)
    Assert.Equal(1, dt.Rows.Count)
    Dim dtNoKey As DataTable = cls_MKSQLiteDataAccess.FireProcedureReturnDT(cnn, 0, False, "SELECT * FROM tbl_Settings")
    cls_MKSQLiteDataAccess.FireProcedureReturnDT(cnn, 0, False, "SELECT * FROM tbl_Settings", dtNoKey)
    Assert.Equal(2, dtNoKey.Rows.Count)

    cnn.Open()
    cls_MKSQLiteDataAccess.EnableHighPerformance(cnn)
    Assert.Equal("memory", cls_MKSQLiteDataAccess.FireProcedureReturnScalar(cnn, 0, "PRAGMA journal_mode"))
    cnn.Close()
  End Sub

  <Fact>
  Public Sub DBSync_Creates_Tables_Columns_And_Syncs_Content()
    Dim tpl As String = NewDb(), work As String = NewDb()
    Using c As SQLiteConnection = cls_MKSQLiteDataAccess.CreateConnection(tpl)
      ' The template has column Flag with default 5, a table tbl_New, and a table with a
      ' two-column key. The working copy lacks Flag and tbl_New, has its own row 1, has row 3 that
      ' the template does not, and has only row (1, 1) in the keyed table.
      For Each s As String In {"CREATE TABLE tbl_A (id INTEGER PRIMARY KEY, Name TEXT, Note TEXT, Flag INTEGER NOT NULL DEFAULT 5)",
                               "CREATE TABLE tbl_New (id INTEGER PRIMARY KEY, x TEXT)",
                               "INSERT INTO tbl_A VALUES (1, 'one', 'tpl', 5)", "INSERT INTO tbl_A VALUES (2, 'two', 'tpl', 5)",
                               "INSERT INTO tbl_New VALUES (7, 'seven')",
                               "CREATE TABLE [tbl Pair] (a INTEGER, b INTEGER, v TEXT, PRIMARY KEY (a, b))", "INSERT INTO [tbl Pair] VALUES (1, 1, 'tpl'), (1, 2, 'tpl')"}
        cls_MKSQLiteDataAccess.FireProcedure(c, 0, s)
      Next
    End Using
    Using c As SQLiteConnection = cls_MKSQLiteDataAccess.CreateConnection(work)
      cls_MKSQLiteDataAccess.FireProcedure(c, 0, "CREATE TABLE tbl_A (id INTEGER PRIMARY KEY, Name TEXT, Note TEXT)")
      cls_MKSQLiteDataAccess.FireProcedure(c, 0, "INSERT INTO tbl_A VALUES (1, 'old', 'mine')")
      cls_MKSQLiteDataAccess.FireProcedure(c, 0, "INSERT INTO tbl_A VALUES (3, 'three', 'mine')")
      cls_MKSQLiteDataAccess.FireProcedure(c, 0, "CREATE TABLE [tbl Pair] (a INTEGER, b INTEGER, v TEXT, PRIMARY KEY (a, b))")
      cls_MKSQLiteDataAccess.FireProcedure(c, 0, "INSERT INTO [tbl Pair] VALUES (1, 1, 'mine')")
    End Using

    ' The blacklist names the table as TBL_A, yet Note is still kept for tbl_A, so the table match
    ' ignores case. Leaving out the options argument selects the default options, under which
    ' tables, columns and content are all synced.
    Dim sync As New cls_MKSQLiteDBSync(tpl, work, , {New cls_MKSQLiteDBSync.cls_MKContentSync_BlacklistItem("Note", "TBL_A")})
    Assert.True(sync.DoSync())

    Using c As SQLiteConnection = cls_MKSQLiteDataAccess.CreateConnection(work)
      Dim dt As DataTable = cls_MKSQLiteDataAccess.FireProcedureReturnDT(c, 0, False, "SELECT * FROM tbl_A ORDER BY id")
      ' Rows 1 and 2 come from the template and row 3 is still there, so the content sync does not
      ' delete rows that exist only in the working copy.
      Assert.Equal(3, dt.Rows.Count)
      Assert.Equal("one", dt.Rows(0)("Name"))      ' updated by id
      Assert.Equal("mine", dt.Rows(0)("Note"))     ' blacklisted column kept
      Assert.Equal("tpl", dt.Rows(1)("Note"))      ' inserted rows copy every column
      Assert.Equal(5L, dt.Rows(2)("Flag"))         ' the new column's default is written into old rows
      Assert.Equal("seven", cls_MKSQLiteDataAccess.FireProcedureReturnScalar(c, 0, "SELECT x FROM tbl_New WHERE id = 7"))
      Assert.Equal("1 1 mine", cls_MKSQLiteDataAccess.FireProcedureReturnScalar(c, 0, "SELECT group_concat(a || ' ' || b || ' ' || v) FROM [tbl Pair]"))   ' a two-column key is no id
    End Using
    Assert.Contains("tbl_New: Table is missing! Creating table tbl_New ... SUCCESSFUL", sync._SyncLog)
    Assert.Contains("Adding Column Flag ... OK, Update: OK", sync._SyncLog)
    ' "2 rows" counts the template's two tbl_A rows; the keyed table is skipped with the
    ' multiple-id error and keeps its 'mine' row.
    Assert.Contains("Synced 2 rows.", sync._SyncLog)
    Assert.Contains("ERROR: multiple id columns!", sync._SyncLog)

    ' a second run finds everything in place
    Dim again As New cls_MKSQLiteDBSync(tpl, work, cls_MKSQLiteDBSync.enm_MKSQLiteDBSyncOptions.CreateTables Or cls_MKSQLiteDBSync.enm_MKSQLiteDBSyncOptions.CreateColumns)
    again.DoSync()
    Assert.Contains("tbl_A: Table already exists", again._SyncLog)
    Assert.Contains("all columns already exist.", again._SyncLog)
    Assert.DoesNotContain("Synching Content", again._SyncLog)
  End Sub
End Class
