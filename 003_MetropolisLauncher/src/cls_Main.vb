Imports System.Data.SQLite
Imports System.IO
Imports FenlaRia
Imports RaldeTia

''' <summary>
''' The start of Metropolis Launcher: opens the database (first argument, else ML.sqlite in the
''' working folder) with the rombase (second argument, else ML_Rombase.sqlite) attached, creates
''' the schema of a new file, migrates the rombase configs and shows the games.
''' </summary>
Public Class cls_Main
  Public Shared Sub Main(ByVal args As String())
    Application.EnableVisualStyles()
    Application.Run(Start(args))
  End Sub

  ''' <summary>
  ''' Runs every step of the start and returns the main window, not yet shown.
  ''' </summary>
  Public Shared Function Start(ByVal args As String()) As frm_MKDXBaseForm
    Dim DatabasePath As String = If(args.Length > 0, args(0), Path.Combine(Environment.CurrentDirectory, "ML.sqlite"))
    Dim RombasePath As String = If(args.Length > 1, args(1), Path.Combine(Environment.CurrentDirectory, "ML_Rombase.sqlite"))
    Dim DatabaseIsNew As Boolean = Not File.Exists(DatabasePath)
    Dim RombaseIsNew As Boolean = Not File.Exists(RombasePath)

    Dim ds As New DS_ML
    Using conn As SQLiteConnection = cls_MKSQLiteDataAccess.CreateConnection(DatabasePath)
      cls_MKSQLiteDataAccess.OpenConnection(conn)
      Using cmd As New SQLiteCommand("ATTACH DATABASE @p0 AS rombase", conn)
        cmd.Parameters.AddWithValue("@p0", RombasePath)
        cmd.ExecuteNonQuery()
      End Using
      If DatabaseIsNew Then RunSchemaScript(conn, "ML.sql")
      If RombaseIsNew Then RunSchemaScript(conn, "ML_Rombase.sql")

      DS_ML.Migrate_Rombase_DOSBox_Configs(conn)
      DS_ML.Migrate_Rombase_ScummVM_Configs(conn)

      cls_MKSQLiteDataAccess.FireProcedureReturnDT(conn, 0, False, "SELECT * FROM main.tbl_Emu_Games", ds.tbl_Emu_Games)
      cls_MKSQLiteDataAccess.CloseConnection(conn)
    End Using
    DS_ML.Prepare_tmp_DOSBox_DisplayText(ds.tbl_Emu_Games)

    Dim frm As New frm_MKDXBaseForm With {.Text = "Metropolis Launcher", .Size = New Size(900, 600)}
    frm.Controls.Add(New ctl_MKDXGrid With {.Dock = DockStyle.Fill, .DataSource = ds.tbl_Emu_Games})
    Return frm
  End Function

  ''' <summary>
  ''' Runs a schema script shipped beside the program through the database updater dialog.
  ''' </summary>
  Private Shared Sub RunSchemaScript(ByVal conn As SQLiteConnection, ByVal ScriptFile As String)
    Dim updates As New DS_SQLite_DBUpdater
    updates.tbl_DBUpdates.Addtbl_DBUpdatesRow(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, ScriptFile)))
    Using frm As New frm_SQLite_DBUpdater(conn, updates, AddressOf Application.DoEvents)
      frm.ShowDialog()
    End Using
  End Sub
End Class
