' Adds shared helpers and a typed emulator table to the DS_ML dataset.
' Prepare_tmp_DOSBox_DisplayText fills each game row's tmp_DOSBox_DisplayText column from its
' Folder and InnerFile, checking them against rows of a second (or the same) table. The two
' Migrate_ methods copy rombase config rows that the main database does not yet reference into the
' main config tables, using an INSERT … SELECT whose column list is read from the live table.
' tbl_EmulatorsDataTable builds its twelve columns in InitClass when constructed and rebinds its
' column fields through InitVars after deserialization or Clone. With Option Strict Off,
' late-bound calls such as rw("Folder").Replace on untyped cell values compile.
Option Strict Off
Option Explicit On

Imports FenlaRia

Partial Public Class DS_ML
    Inherits Global.System.Data.DataSet

    ''' <summary>
    ''' Uses tbl_Emu_Games_CWDs to find subfolders, to calculate the display text
    ''' </summary>
    Public Shared Sub Prepare_tmp_DOSBox_DisplayText(ByRef tbl_Emu_Games As DS_ML.tbl_Emu_GamesDataTable, Optional ByRef tbl_Emu_Games_CWDs As DS_ML.tbl_Emu_GamesDataTable = Nothing)
        ' Without a second table, the game table is searched against itself, so every row is
        ' compared with all rows of tbl_Emu_Games, including itself.
        If tbl_Emu_Games_CWDs Is Nothing Then tbl_Emu_Games_CWDs = tbl_Emu_Games
        For Each rw As DS_ML.tbl_Emu_GamesRow In tbl_Emu_Games.Rows
            ' Untyped, so both hold the raw cell Objects, which can be DBNull; they are only
            ' passed on, never treated as strings directly.
            Dim InnerFile, Folder
            InnerFile = rw("InnerFile")
            Folder = rw("Folder")
            ' A row whose InnerFile comes out empty here shows its Folder. That value is stored
            ' unchanged, so the slash conversion and Clean_Left at the end of the Else branch do
            ' not apply to it.
            If cls_MKTypeConverter.NZ(InnerFile, "").Length = 0 Then
                rw("tmp_DOSBox_DisplayText") = Folder
            Else
                ' Every candidate row is tested, and each match overwrites the previous one, so
                ' the last matching row in table order decides the text.
                For Each rw_Emu_Games_CWD As DS_ML.tbl_Emu_GamesRow In tbl_Emu_Games_CWDs.Rows
                    ' A candidate qualifies only if id_Rombase_DOSBox_Filetypes is 2, its Folder
                    ' is non-empty, and the game's Folder contains that Folder as a case-sensitive
                    ' substring anywhere, not only as a prefix.
                    If cls_MKTypeConverter.NZ(Of Integer)(rw_Emu_Games_CWD("id_Rombase_DOSBox_Filetypes"), 0) = 2 AndAlso cls_MKTypeConverter.NZ(rw_Emu_Games_CWD("Folder"), "") <> "" AndAlso rw("Folder").ToString.Contains(rw_Emu_Games_CWD("Folder")) AndAlso cls_MKTypeConverter.NZ(rw("InnerFile"), "") <> "" Then
                        ' String.Replace removes every occurrence of the candidate folder.
                        ' Example: Folder "C:\G\Doom\data" with candidate "C:\G\Doom" gives
                        ' "\data", and InnerFile "DOOM.EXE" then yields "\data\DOOM.EXE" before
                        ' the cleanup below.
                        rw("tmp_DOSBox_DisplayText") = rw("Folder").Replace(rw_Emu_Games_CWD("Folder"), "") & "\" & rw("InnerFile")
                    End If
                Next
                ' Falls back to InnerFile alone when no candidate matched. The column is not
                ' cleared before the loop, so a non-empty value already in it is kept here.
                If cls_MKTypeConverter.NZ(rw("tmp_DOSBox_DisplayText"), "") = "" Then rw("tmp_DOSBox_DisplayText") = cls_MKTypeConverter.NZ(InnerFile, "")
                ' Converts forward slashes to backslashes, then passes the text to Clean_Left with
                ' "\". The result of the example above is then handled by Clean_Left as well.
                rw("tmp_DOSBox_DisplayText") = cls_MKStringSupport.Clean_Left(cls_MKTypeConverter.NZ(rw("tmp_DOSBox_DisplayText"), "").Replace("/", "\"), "\")
            End If
        Next
    End Sub
    ''' <summary>
    ''' Needs a connection where the main schema and an attached schema named rombase are both
    ''' reachable, because the SQL names both.
    ''' </summary>
    Public Shared Sub Migrate_Rombase_DOSBox_Configs(ByRef conn As System.Data.SQLite.SQLiteConnection)
        ' The insert is skipped when no rombase config id is missing from main. The IS NOT NULL
        ' filter is needed: in SQL, NOT IN over a list that holds a NULL matches no row, which
        ' would hide every missing config.
        If cls_MKTypeConverter.NZ(Of Integer)(cls_MKSQLiteDataAccess.FireProcedureReturnScalar(conn, 0, "SELECT COUNT(1) FROM rombase.tbl_Rombase_DOSBox_Configs WHERE id_Rombase_DOSBox_Configs NOT IN (SELECT id_Rombase_DOSBox_Configs FROM main.tbl_DOSBox_Configs WHERE id_Rombase_DOSBox_Configs IS NOT NULL)"), 0) > 0 Then
            ' LIMIT 0 returns no rows but keeps the full column schema, which drives both the
            ' column list and the count of NULLs.
            Dim dt As System.Data.DataTable = cls_MKSQLiteDataAccess.FireProcedureReturnDT(conn, 0, False, "SELECT * FROM main.tbl_DOSBox_Configs LIMIT 0")
            Dim qry As String = ""
            qry &= vbTab & "INSERT INTO tbl_DOSBox_Configs" & vbCrLf
            ' qry1 is the target column list and qry2 the matching SELECT list. Their entries must
            ' line up position by position.
            Dim qry1 As String = vbTab & "(isTemplate, id_Rombase_DOSBox_Configs" & vbCrLf
            Dim qry2 As String = vbTab & "SELECT 1, id_Rombase_DOSBox_Configs, " & vbCrLf
            ' The three excluded names are exactly the columns already placed by hand or filled by
            ' the database, so the remaining names line up with the NULLs generated below.
            qry1 &= vbTab & ", " & cls_MKClientSupport.ListColumnNames(dt, {"id_DOSBox_Configs", "isTemplate", "id_Rombase_DOSBox_Configs"})
            Dim Firstrun As Boolean = True
            ' Emits one NULL for each column outside the three fixed ones. Example: a table with
            ' 10 columns gets 7 NULLs, matching the 7 names from ListColumnNames. Changing the
            ' exclusion list means changing the 3 here too.
            For i = 0 To dt.Columns.Count - 3 - 1
                ' No separator before the first NULL, because qry2 already ends with ", " after
                ' id_Rombase_DOSBox_Configs.
                If Firstrun Then : Firstrun = False : Else : qry2 &= vbTab & ", " : End If
                qry2 &= "NULL"
            Next
            qry1 &= vbTab & ")" & vbCrLf
            ' Reuses the filter from the count query, so only configs not yet referenced are
            ' copied. Each one arrives as a template row (isTemplate = 1) holding only its rombase
            ' id, with all other columns NULL.
            qry2 &= vbTab & "FROM rombase.tbl_Rombase_DOSBox_Configs WHERE id_Rombase_DOSBox_Configs NOT IN (SELECT id_Rombase_DOSBox_Configs FROM main.tbl_DOSBox_Configs WHERE id_Rombase_DOSBox_Configs IS NOT NULL)" & vbCrLf
            qry &= qry1 & qry2
            ' The INSERT runs through the scalar call, and its return value is ignored.
            cls_MKSQLiteDataAccess.FireProcedureReturnScalar(conn, 0, qry)
        End If
    End Sub
    ''' <summary>
    ''' Same steps as the DOSBox migration, applied to the ScummVM config tables and their id
    ''' columns.
    ''' </summary>
    Public Shared Sub Migrate_Rombase_ScummVM_Configs(ByRef conn As System.Data.SQLite.SQLiteConnection)
        ' The IS NOT NULL filter keeps the NOT IN test working when main already holds configs
        ' with no rombase id.
        If cls_MKTypeConverter.NZ(Of Integer)(cls_MKSQLiteDataAccess.FireProcedureReturnScalar(conn, 0, "SELECT COUNT(1) FROM rombase.tbl_Rombase_ScummVM_Configs WHERE id_Rombase_ScummVM_Configs NOT IN (SELECT id_Rombase_ScummVM_Configs FROM main.tbl_ScummVM_Configs WHERE id_Rombase_ScummVM_Configs IS NOT NULL)"), 0) > 0 Then
            Dim dt As System.Data.DataTable = cls_MKSQLiteDataAccess.FireProcedureReturnDT(conn, 0, False, "SELECT * FROM main.tbl_ScummVM_Configs LIMIT 0")
            Dim qry As String = ""
            qry &= vbTab & "INSERT INTO tbl_ScummVM_Configs" & vbCrLf
            Dim qry1 As String = vbTab & "(isTemplate, id_Rombase_ScummVM_Configs" & vbCrLf
            Dim qry2 As String = vbTab & "SELECT 1, id_Rombase_ScummVM_Configs, " & vbCrLf
            qry1 &= vbTab & ", " & cls_MKClientSupport.ListColumnNames(dt, {"id_ScummVM_Configs", "isTemplate", "id_Rombase_ScummVM_Configs"})
            Dim Firstrun As Boolean = True
            ' The NULL count must equal the number of names ListColumnNames returns after
            ' excluding the three ScummVM key and flag columns.
            For i = 0 To dt.Columns.Count - 3 - 1
                If Firstrun Then : Firstrun = False : Else : qry2 &= vbTab & ", " : End If
                qry2 &= "NULL"
            Next
            qry1 &= vbTab & ")" & vbCrLf
            ' Copies each unreferenced rombase ScummVM config as a template row, with every other
            ' column left NULL.
            qry2 &= vbTab & "FROM rombase.tbl_Rombase_ScummVM_Configs WHERE id_Rombase_ScummVM_Configs NOT IN (SELECT id_Rombase_ScummVM_Configs FROM main.tbl_ScummVM_Configs WHERE id_Rombase_ScummVM_Configs IS NOT NULL)" & vbCrLf
            qry &= qry1 & qry2
            cls_MKSQLiteDataAccess.FireProcedureReturnScalar(conn, 0, qry)
        End If
    End Sub

    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class tbl_EmulatorsDataTable
        Inherits Global.System.Data.TypedTableBase(Of tbl_EmulatorsRow)
        
        ''' <summary>
        ''' Each column field is set either by InitClass when the table is built or by InitVars,
        ''' which rebinds by column name after deserialization or Clone. The typed properties and
        ''' row accessors rely on these fields.
        ''' </summary>
        Private columnid_Emulators As Global.System.Data.DataColumn
        
        Private columnDisplayname As Global.System.Data.DataColumn
        
        Private columnInstallDirectory As Global.System.Data.DataColumn
        
        Private columnExecutable As Global.System.Data.DataColumn
        
        Private columnStartupParameter As Global.System.Data.DataColumn
        
        Private columnAutoItScript As Global.System.Data.DataColumn
        
        Private columnJ2KPreset As Global.System.Data.DataColumn
        
        Private columnScreenshotDirectory As Global.System.Data.DataColumn
        
        Private columnLibretro_Core As Global.System.Data.DataColumn
        
        Private columnid_List_Generators As Global.System.Data.DataColumn
        
        Private columnScriptType As Global.System.Data.DataColumn
        
        Private columnScriptPath As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            ' InitClass runs between BeginInit and EndInit, so the columns and constraints are
            ' added as one initialization block.
            MyBase.New
            Me.TableName = "tbl_Emulators"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies only table-level settings, and no columns. It reads table.DataSet, so the source
        ''' table must belong to a DataSet. Settings that match the DataSet's are left to be
        ''' inherited, not copied.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor restores the columns from serialized data, and InitVars then
            ' points the fields at them. Without that step, every column property would return
            ' Nothing.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_EmulatorsColumn() As Global.System.Data.DataColumn
            Get
                ' Returns whatever InitClass or InitVars last stored. It is Nothing if neither has
                ' run on this instance.
                Return Me.columnid_Emulators
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DisplaynameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDisplayname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InstallDirectoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstallDirectory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ExecutableColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExecutable
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property StartupParameterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStartupParameter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AutoItScriptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAutoItScript
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property J2KPresetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJ2KPreset
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScreenshotDirectoryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScreenshotDirectory
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Libretro_CoreColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLibretro_Core
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property id_List_GeneratorsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid_List_Generators
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScriptTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScriptType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ScriptPathColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnScriptPath
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As tbl_EmulatorsRow
            Get
                ' An index outside 0 to Count-1 throws from the Rows collection. The cast assumes
                ' the rows were created by this typed table.
                Return CType(Me.Rows(index),tbl_EmulatorsRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_EmulatorsRowChanging As tbl_EmulatorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_EmulatorsRowChanged As tbl_EmulatorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_EmulatorsRowDeleting As tbl_EmulatorsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event tbl_EmulatorsRowDeleted As tbl_EmulatorsRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub Addtbl_EmulatorsRow(ByVal row As tbl_EmulatorsRow)
            ' Adding a row whose id_Emulators repeats an existing one fails against the
            ' primary-key constraint built in InitClass.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function Addtbl_EmulatorsRow(ByVal Displayname As String, ByVal InstallDirectory As String, ByVal Executable As String, ByVal StartupParameter As String, ByVal AutoItScript As String, ByVal J2KPreset As String, ByVal ScreenshotDirectory As String, ByVal Libretro_Core As String, ByVal id_List_Generators As Long, ByVal ScriptType As Long, ByVal ScriptPath As String) As tbl_EmulatorsRow
            ' NewRow gives a row of this table's schema, so every column default, such as
            ' StartupParameter's, is already filled before ItemArray overwrites the values.
            Dim rowtbl_EmulatorsRow As tbl_EmulatorsRow = CType(Me.NewRow,tbl_EmulatorsRow)
            ' The array order must follow the column order in InitClass. Nothing in the first slot
            ' leaves id_Emulators to AutoIncrement, so rows added here get -1, then -2, and so on.
            Dim columnValuesArray() As Object = New Object() {Nothing, Displayname, InstallDirectory, Executable, StartupParameter, AutoItScript, J2KPreset, ScreenshotDirectory, Libretro_Core, id_List_Generators, ScriptType, ScriptPath}
            rowtbl_EmulatorsRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowtbl_EmulatorsRow)
            Return rowtbl_EmulatorsRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByid_Emulators(ByVal id_Emulators As Long) As tbl_EmulatorsRow
            ' Searches the primary key declared in InitClass and returns Nothing when no row has
            ' that id.
            Return CType(Me.Rows.Find(New Object() {id_Emulators}),tbl_EmulatorsRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone copies the schema into a new typed instance. InitVars then rebinds
            ' the fields to the clone's own columns, so the clone does not refer to this table's
            ' column objects.
            Dim cln As tbl_EmulatorsDataTable = CType(MyBase.Clone,tbl_EmulatorsDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' The base class calls this to create instances of the typed table instead of a plain
            ' DataTable, for example during Clone.
            Return New tbl_EmulatorsDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            ' Lookups are by name, and a name missing from the collection leaves its field
            ' Nothing, so these strings must match the names used in InitClass.
            Me.columnid_Emulators = MyBase.Columns("id_Emulators")
            Me.columnDisplayname = MyBase.Columns("Displayname")
            Me.columnInstallDirectory = MyBase.Columns("InstallDirectory")
            Me.columnExecutable = MyBase.Columns("Executable")
            Me.columnStartupParameter = MyBase.Columns("StartupParameter")
            Me.columnAutoItScript = MyBase.Columns("AutoItScript")
            Me.columnJ2KPreset = MyBase.Columns("J2KPreset")
            Me.columnScreenshotDirectory = MyBase.Columns("ScreenshotDirectory")
            Me.columnLibretro_Core = MyBase.Columns("Libretro_Core")
            Me.columnid_List_Generators = MyBase.Columns("id_List_Generators")
            Me.columnScriptType = MyBase.Columns("ScriptType")
            Me.columnScriptPath = MyBase.Columns("ScriptPath")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' The order in which columns are added here fixes the ItemArray positions that
            ' Addtbl_EmulatorsRow fills.
            Me.columnid_Emulators = New Global.System.Data.DataColumn("id_Emulators", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_Emulators)
            Me.columnDisplayname = New Global.System.Data.DataColumn("Displayname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDisplayname)
            Me.columnInstallDirectory = New Global.System.Data.DataColumn("InstallDirectory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstallDirectory)
            Me.columnExecutable = New Global.System.Data.DataColumn("Executable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExecutable)
            Me.columnStartupParameter = New Global.System.Data.DataColumn("StartupParameter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStartupParameter)
            Me.columnAutoItScript = New Global.System.Data.DataColumn("AutoItScript", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAutoItScript)
            Me.columnJ2KPreset = New Global.System.Data.DataColumn("J2KPreset", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJ2KPreset)
            Me.columnScreenshotDirectory = New Global.System.Data.DataColumn("ScreenshotDirectory", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScreenshotDirectory)
            Me.columnLibretro_Core = New Global.System.Data.DataColumn("Libretro_Core", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLibretro_Core)
            Me.columnid_List_Generators = New Global.System.Data.DataColumn("id_List_Generators", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid_List_Generators)
            Me.columnScriptType = New Global.System.Data.DataColumn("ScriptType", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScriptType)
            Me.columnScriptPath = New Global.System.Data.DataColumn("ScriptPath", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnScriptPath)
            ' The final True makes id_Emulators the table's primary key, which is what
            ' FindByid_Emulators and Rows.Find search.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnid_Emulators}, true))
            Me.columnid_Emulators.AutoIncrement = true
            ' Seed and step of -1 make locally created rows count downward: -1, -2, -3, and so on.
            Me.columnid_Emulators.AutoIncrementSeed = -1
            Me.columnid_Emulators.AutoIncrementStep = -1
            Me.columnid_Emulators.AllowDBNull = false
            Me.columnid_Emulators.Unique = true
            ' 2147483647 is Int32.MaxValue, so these string columns have no practical length
            ' limit.
            Me.columnDisplayname.MaxLength = 2147483647
            Me.columnInstallDirectory.MaxLength = 2147483647
            Me.columnExecutable.MaxLength = 2147483647
            ' The doubled quotes make the default the text "%romfullpath%" including its
            ' surrounding double quotes. Every new row starts with this startup parameter unless a
            ' value is supplied.
            Me.columnStartupParameter.DefaultValue = CType("""%romfullpath%""",String)
            Me.columnStartupParameter.MaxLength = 2147483647
            Me.columnAutoItScript.MaxLength = 2147483647
            Me.columnJ2KPreset.MaxLength = 2147483647
            Me.columnScreenshotDirectory.MaxLength = 2147483647
        End Sub
        
    End Class

End Class
