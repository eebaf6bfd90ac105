Imports System.Data.SQLite

Public Class DataSetTests
  <Fact>
  Public Sub DataSet_Holds_Typed_Tables_Rows_And_Roundtrips()
    Dim ds As New DS_ML()
    ' There are 55 typed tables, each with a property of the same name; CallByName checks that
    ' each property returns that very table instance.
    Assert.Equal(55, ds.Tables.Count)
    For Each dt As DataTable In ds.Tables
      Assert.True(dt.Columns.Count > 0, dt.TableName)
      Assert.Same(dt, CallByName(ds, dt.TableName, CallType.Get))
    Next
    ' No relations are declared, so rows in different tables are not linked inside the DataSet.
    Assert.Equal(0, ds.Relations.Count)
    Assert.Equal(97, ds.tbl_Emu_Games.Columns.Count)

    ' A new row gets -1 as its first key, so FindByid_Emulators(-1) finds this row.
    Dim emu As DS_ML.tbl_EmulatorsRow = ds.tbl_Emulators.Addtbl_EmulatorsRow("DOSBox", "C:\DOSBox", "dosbox.exe", Nothing, Nothing, Nothing, Nothing, Nothing, 0, 1, Nothing)
    Assert.Equal(-1L, emu.id_Emulators)
    Assert.Same(emu, ds.tbl_Emulators.FindByid_Emulators(-1))
    Assert.Equal("dosbox.exe", emu.Executable)
    Dim neu As DS_ML.tbl_EmulatorsRow = ds.tbl_Emulators.Newtbl_EmulatorsRow()
    ' A new row carries a default StartupParameter: the rom path placeholder in quotes.
    Assert.Equal("""%romfullpath%""", neu.StartupParameter)
    ' Reading a typed column that holds null throws StrongTypingException, so callers check
    ' IsScriptPathNull first.
    emu.SetScriptPathNull()
    Assert.True(emu.IsScriptPathNull())
    Assert.Throws(Of StrongTypingException)(Function() emu.ScriptPath)

    Dim game As DS_ML.tbl_Emu_GamesRow = ds.tbl_Emu_Games.Newtbl_Emu_GamesRow()
    game.Name = "Monkey Island" : game.Folder = "C:\Games\MI"
    ds.tbl_Emu_Games.Addtbl_Emu_GamesRow(game)
    Assert.Same(game, ds.tbl_Emu_Games.FindByid_Emu_Games(game.id_Emu_Games))
    Dim changed As New List(Of DataRowAction)
    ' Setting one column on a row that is already added raises the typed RowChanged event once,
    ' with Change.
    AddHandler ds.tbl_Emu_Games.tbl_Emu_GamesRowChanged, Sub(s, e) changed.Add(e.Action)
    game.Note = "classic"
    Assert.Equal({DataRowAction.Change}, changed.ToArray())

    ' WriteSchema puts the schema into the XML, so ReadXml into a new DS_ML restores the rows,
    ' keys included.
    Dim xml As New StringWriter()
    ds.WriteXml(xml, XmlWriteMode.WriteSchema)
    Dim back As New DS_ML()
    back.ReadXml(New StringReader(xml.ToString()))
    Assert.Equal("Monkey Island", back.tbl_Emu_Games(0).Name)
    Assert.Equal("dosbox.exe", back.tbl_Emulators.FindByid_Emulators(-1).Executable)
    Dim copy As DS_ML = ds.Copy()
    Assert.Equal("classic", copy.tbl_Emu_Games(0).Note)

    ' The shared schema methods add their schemas to the given set.
    Dim xs As New Xml.Schema.XmlSchemaSet()
    Assert.NotNull(DS_ML.GetTypedDataSetSchema(xs))
    Assert.NotNull(DS_ML.tbl_Emu_GamesDataTable.GetTypedTableSchema(xs))
    Assert.True(xs.Count > 0)
  End Sub

  ''' <summary>
  ''' Game builds a row with only the fields that Prepare_tmp_DOSBox_DisplayText reads, writing
  ''' Nothing as DBNull.
  ''' </summary>
  Private Shared Function Game(dt As DS_ML.tbl_Emu_GamesDataTable, folder As String, innerFile As String, Optional filetype As Object = Nothing) As DS_ML.tbl_Emu_GamesRow
    Dim r As DS_ML.tbl_Emu_GamesRow = dt.Newtbl_Emu_GamesRow()
    r("Folder") = If(folder, DBNull.Value)
    r("InnerFile") = If(innerFile, DBNull.Value)
    r("id_Rombase_DOSBox_Filetypes") = If(filetype, DBNull.Value)
    dt.Addtbl_Emu_GamesRow(r)
    Return r
  End Function

  <Fact>
  Public Sub Prepare_DOSBox_DisplayText()
    Dim dt As New DS_ML.tbl_Emu_GamesDataTable()
    ' A row without InnerFile shows its folder; with InnerFile and no matching CWD row it shows
    ' InnerFile with "/" turned into "\"; rows with filetype 2 are CWD rows, and a game under a
    ' CWD folder shows the rest of its path followed by InnerFile.
    Dim plain = Game(dt, "C:\DOS\Doom", Nothing)
    Dim noCwd = Game(dt, "C:\Other\X", "x/run.bat")
    Dim inCwd = Game(dt, "C:\DOS\Game\CD", "run.bat")
    Game(dt, "C:\DOS\Game", "cwd.bat", 2)
    Game(dt, "C:\DOS\Game\C", "cwd2.bat", 2)     ' also matches "C:\DOS\Game\CD": the last one wins
    Game(dt, "C:\DOS\Game\CD", "other.bat", 1)   ' not a CWD row
    DS_ML.Prepare_tmp_DOSBox_DisplayText(dt)
    Assert.Equal("C:\DOS\Doom", plain.tmp_DOSBox_DisplayText)
    Assert.Equal("x\run.bat", noCwd.tmp_DOSBox_DisplayText)
    ' For the folder C:\DOS\Game\CD, both C:\DOS\Game and C:\DOS\Game\C are prefixes; the later
    ' C:\DOS\Game\C wins, which leaves "D" and gives "D\run.bat".
    Assert.Equal("D\run.bat", inCwd.tmp_DOSBox_DisplayText)
    ' A CWD row matches its own folder with nothing left over, so it shows only its InnerFile.
    Assert.Equal("cwd.bat", dt(3).tmp_DOSBox_DisplayText)

    ' CWD rows from another table
    Dim cwds As New DS_ML.tbl_Emu_GamesDataTable()
    Game(cwds, "C:\DOS\Game", "cwd.bat", 2)
    Dim games As New DS_ML.tbl_Emu_GamesDataTable()
    Dim g = Game(games, "C:\DOS\Game\CD", "run.bat")
    ' When a second table is passed, the CWD rows come from it; only C:\DOS\Game matches, so the
    ' rest of the path is "CD".
    DS_ML.Prepare_tmp_DOSBox_DisplayText(games, cwds)
    Assert.Equal("CD\run.bat", g.tmp_DOSBox_DisplayText)
  End Sub

  ''' <summary>
  ''' NewDb creates an empty SQLite file at a unique temp path.
  ''' </summary>
  Private Shared Function NewDb() As String
    Dim p As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".sqlite")
    SQLiteConnection.CreateFile(p)
    Return p
  End Function

  <Fact>
  Public Sub Migrate_Rombase_Configs_Adds_Templates_Once()
    ' The rombase holds three DOSBox configs and one ScummVM config; main holds one user config
    ' and one template already linked to rombase id 2.
    Dim main As String = NewDb(), rombase As String = NewDb()
    Using c As SQLiteConnection = cls_MKSQLiteDataAccess.CreateConnection(rombase)
      cls_MKSQLiteDataAccess.FireProcedure(c, 0, "CREATE TABLE tbl_Rombase_DOSBox_Configs (id_Rombase_DOSBox_Configs INTEGER PRIMARY KEY, Displayname TEXT)")
      cls_MKSQLiteDataAccess.FireProcedure(c, 0, "CREATE TABLE tbl_Rombase_ScummVM_Configs (id_Rombase_ScummVM_Configs INTEGER PRIMARY KEY, Displayname TEXT)")
      cls_MKSQLiteDataAccess.FireProcedure(c, 0, "INSERT INTO tbl_Rombase_DOSBox_Configs VALUES (1, 'a'), (2, 'b'), (3, 'c')")
      cls_MKSQLiteDataAccess.FireProcedure(c, 0, "INSERT INTO tbl_Rombase_ScummVM_Configs VALUES (7, 's')")
    End Using
    Dim conn As SQLiteConnection = cls_MKSQLiteDataAccess.CreateConnection(main)
    conn.Open()
    ' The rombase is attached under the name rombase, so the migration can read its tables through
    ' the main connection.
    cls_MKSQLiteDataAccess.FireProcedure(conn, 0, "ATTACH DATABASE '" & rombase & "' AS rombase")
    cls_MKSQLiteDataAccess.FireProcedure(conn, 0, "CREATE TABLE tbl_DOSBox_Configs (id_DOSBox_Configs INTEGER PRIMARY KEY AUTOINCREMENT, isTemplate INTEGER, id_Rombase_DOSBox_Configs INTEGER, Displayname TEXT, cpu_cycles TEXT)")
    cls_MKSQLiteDataAccess.FireProcedure(conn, 0, "CREATE TABLE tbl_ScummVM_Configs (id_ScummVM_Configs INTEGER PRIMARY KEY AUTOINCREMENT, isTemplate INTEGER, id_Rombase_ScummVM_Configs INTEGER, Displayname TEXT)")
    cls_MKSQLiteDataAccess.FireProcedure(conn, 0, "INSERT INTO tbl_DOSBox_Configs (isTemplate, id_Rombase_DOSBox_Configs, Displayname) VALUES (0, NULL, 'mine'), (1, 2, 'linked')")

    ' Migration should add a template for each rombase config that no row links to yet, here ids 1
    ' and 3; the new rows get ids 3 and 4 after the two existing rows, hence the filter "> 2".
    DS_ML.Migrate_Rombase_DOSBox_Configs(conn)
    DS_ML.Migrate_Rombase_ScummVM_Configs(conn)
    Dim dos As DataTable = cls_MKSQLiteDataAccess.FireProcedureReturnDT(conn, 0, False, "SELECT * FROM tbl_DOSBox_Configs WHERE id_DOSBox_Configs > 2 ORDER BY id_Rombase_DOSBox_Configs")
    Assert.Equal(2, dos.Rows.Count)
    Assert.Equal({1L, 3L}, {dos.Rows(0)("id_Rombase_DOSBox_Configs"), dos.Rows(1)("id_Rombase_DOSBox_Configs")})
    Assert.Equal(1L, dos.Rows(0)("isTemplate"))
    ' Only the link and isTemplate are filled in; Displayname and the other settings stay NULL.
    Assert.True(IsDBNull(dos.Rows(0)("Displayname")) AndAlso IsDBNull(dos.Rows(0)("cpu_cycles")))
    Dim svm As DataTable = cls_MKSQLiteDataAccess.FireProcedureReturnDT(conn, 0, False, "SELECT * FROM tbl_ScummVM_Configs")
    Assert.Equal(1, svm.Rows.Count)
    Assert.Equal(7L, svm.Rows(0)("id_Rombase_ScummVM_Configs"))

    ' A second run must add nothing, so the counts stay at 2 + 2 and 1.
    DS_ML.Migrate_Rombase_DOSBox_Configs(conn)
    DS_ML.Migrate_Rombase_ScummVM_Configs(conn)
    Assert.Equal(4L, cls_MKSQLiteDataAccess.FireProcedureReturnScalar(conn, 0, "SELECT COUNT(*) FROM tbl_DOSBox_Configs"))
    Assert.Equal(1L, cls_MKSQLiteDataAccess.FireProcedureReturnScalar(conn, 0, "SELECT COUNT(*) FROM tbl_ScummVM_Configs"))
    conn.Close()
  End Sub
End Class
