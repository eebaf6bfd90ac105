Imports System.Data.SQLite

Public Class StartTests
  ''' <summary>
  ''' Exec uses a fresh connection for each call and disposes it afterwards.
  ''' </summary>
  Private Shared Sub Exec(path As String, sql As String)
    Using c As SQLiteConnection = cls_MKSQLiteDataAccess.CreateConnection(path)
      cls_MKSQLiteDataAccess.FireProcedure(c, 0, sql)
    End Using
  End Sub

  ''' <summary>
  ''' The game grid is the form's first control, and its DataSource is the typed games table.
  ''' </summary>
  Private Shared Function Games(frm As Form) As DS_ML.tbl_Emu_GamesDataTable
    Return CType(frm.Controls(0), RaldeTia.ctl_MKDXGrid).DataSource
  End Function

  <Fact>
  Public Sub Start_Creates_Schema_Migrates_And_Shows_Games()
    Dim dir As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
    Directory.CreateDirectory(dir)
    Dim db As String = Path.Combine(dir, "a.sqlite"), rombase As String = Path.Combine(dir, "b.sqlite")

    ' With new file paths, Start creates both databases and their schema; the rombase is empty, so
    ' the count after this block finds no config rows.
    Using frm As RaldeTia.frm_MKDXBaseForm = cls_Main.Start({db, rombase})
      Assert.Equal("Metropolis Launcher", frm.Text)
      Assert.Equal(0, Games(frm).Count)
    End Using
    Assert.Equal(0L, cls_MKSQLiteDataAccess.FireProcedureReturnScalar(cls_MKSQLiteDataAccess.CreateConnection(db), 0, "SELECT COUNT(*) FROM tbl_DOSBox_Configs"))

    ' These rows go straight into the files, so the next Start has to migrate and load them.
    Exec(rombase, "INSERT INTO tbl_Rombase_DOSBox_Configs VALUES (10), (11); INSERT INTO tbl_Rombase_ScummVM_Configs VALUES (20)")
    Exec(db, "INSERT INTO tbl_Emu_Games (Name, Folder, InnerFile, id_Rombase_DOSBox_Filetypes) VALUES ('Game', 'C:\DOS\Game\CD', 'run.bat', NULL), ('Cwd', 'C:\DOS\Game', 'cwd.bat', 2)")
    ' Two runs check that Start can repeat: the display texts stay the same, and migration keeps 2
    ' DOSBox templates and one ScummVM template for rombase id 20.
    For run As Integer = 1 To 2
      Using frm As RaldeTia.frm_MKDXBaseForm = cls_Main.Start({db, rombase})
        frm.Show()
        Application.DoEvents()
        Assert.Equal("CD\run.bat", Games(frm)(0).tmp_DOSBox_DisplayText)
        Assert.Equal("cwd.bat", Games(frm)(1).tmp_DOSBox_DisplayText)
      End Using
      Using c As SQLiteConnection = cls_MKSQLiteDataAccess.CreateConnection(db)
        Assert.Equal(2L, cls_MKSQLiteDataAccess.FireProcedureReturnScalar(c, 0, "SELECT COUNT(*) FROM tbl_DOSBox_Configs WHERE isTemplate = 1"))
        Assert.Equal(1L, cls_MKSQLiteDataAccess.FireProcedureReturnScalar(c, 0, "SELECT COUNT(*) FROM tbl_ScummVM_Configs WHERE isTemplate = 1 AND id_Rombase_ScummVM_Configs = 20"))
      End Using
    Next
  End Sub
End Class
