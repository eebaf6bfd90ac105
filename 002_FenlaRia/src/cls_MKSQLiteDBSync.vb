Imports System.Data.SQLite

Public Class cls_MKSQLiteDBSync
    ''' <summary>
    ''' The flag values are distinct bits, so they can be added or Or-ed together; for example
    ''' CreateTables + CopyContent = 5 runs the table and content passes but skips column creation.
    ''' </summary>
    Enum enm_MKSQLiteDBSyncOptions
        CreateTables = 1
        CreateColumns = 2
        CopyContent = 4
    End Enum

    ''' <summary>
    ''' Names one column whose value is kept when the content pass updates an existing row; both
    ''' names are stored lower-cased so that isContentSyncColumnBlacklisted matches without regard
    ''' to case.
    ''' </summary>
    Class cls_MKContentSync_BlacklistItem
        ''' <summary>
        ''' The column comes first because the table is optional; leaving the table out stores "*",
        ''' which matches the column in every table.
        ''' </summary>
        Sub New(ByVal ColumnName As String, Optional TableName As String = "*")
            Me.TableName = TableName.ToLower
            Me.ColumnName = ColumnName.ToLower
        End Sub
        Public TableName As String
        Public ColumnName As String
    End Class

    Dim _TemplateDB_Path As String
    Dim _WorkingDB_Path As String
    ''' <summary>
    ''' Bit mask of enm_MKSQLiteDBSyncOptions values, tested with And in DoSync.
    ''' </summary>
    Dim _Options As Integer
    ''' <summary>
    ''' Human-readable report that builds up over the run. The constructor writes the header and
    ''' every pass appends to it, including an exception's message just before the exception is
    ''' rethrown, so it can be read after DoSync returns or fails.
    ''' </summary>
    Public _SyncLog As String
    ''' <summary>
    ''' May be Nothing, in which case no column is protected from updates.
    ''' </summary>
    Public _ContentSync_BlackList() As cls_MKContentSync_BlacklistItem

    ''' <summary>
    ''' The default Options value is 4 + 2 + 1 = 7, which turns on all three passes.
    ''' </summary>
    Public Sub New(ByVal TemplateDB_Path As String, ByVal WorkingDB_Path As String, Optional Options As Integer = (enm_MKSQLiteDBSyncOptions.CopyContent + enm_MKSQLiteDBSyncOptions.CreateColumns + enm_MKSQLiteDBSyncOptions.CreateTables), Optional ContentSync_Blacklist() As cls_MKContentSync_BlacklistItem = Nothing)
        _TemplateDB_Path = TemplateDB_Path
        _WorkingDB_Path = WorkingDB_Path
        _Options = Options
        _ContentSync_BlackList = ContentSync_Blacklist
        _SyncLog = "MKSQLiteSync with" & vbNewLine & _
            "Template Database = " & _TemplateDB_Path & vbNewLine & _
            "Working Database  = " & _WorkingDB_Path & vbNewLine & _
            "------------------------" & vbNewLine & vbNewLine
    End Sub


    ''' <summary>
    ''' Returns True when an entry matches the column name and either names the same table or holds
    ''' the "*" wildcard. For example, an entry built as ("Modified") blocks column modified in any
    ''' table, while ("Modified", "Users") blocks it only in table users.
    ''' </summary>
    Function isContentSyncColumnBlacklisted(ByVal TableName As String, ByVal ColumnName As String) As Boolean
        ' Without a blacklist every column may be overwritten.
        If _ContentSync_BlackList Is Nothing Then Return False
        TableName = TableName.ToLower
        ColumnName = ColumnName.ToLower
        For Each x In _ContentSync_BlackList
            If x.TableName = TableName OrElse x.TableName = "*" Then
                If x.ColumnName = ColumnName Then Return True
            End If
        Next
        Return False
    End Function
    ''' <summary>
    ''' Runs the enabled passes in a fixed order. Tables must exist before the column pass can
    ''' inspect them, and added columns must exist before the content pass builds its shared column
    ''' list. If a pass throws, the later passes do not run and the exception reaches the caller;
    ''' otherwise the result is True.
    ''' </summary>
    Function DoSync() As Boolean
        _SyncLog &= "Starting the synchronization" & vbNewLine
        If (_Options And enm_MKSQLiteDBSyncOptions.CreateTables) <> 0 Then Sync_Tables()
        If (_Options And enm_MKSQLiteDBSyncOptions.CreateColumns) <> 0 Then Sync_Columns()
        If (_Options And enm_MKSQLiteDBSyncOptions.CopyContent) <> 0 Then Sync_Content()
        Return True
    End Function

    ''' <summary>
    ''' Creates each template table that is absent from the working database by running the
    ''' template's own CREATE TABLE text; a table that is already present is left as it is, even if
    ''' its definition differs.
    ''' </summary>
    Function Sync_Tables() As Boolean
        _SyncLog &= "  Synching Tables" & vbNewLine
        Try
            ' In every pass, the table lists from both sides leave out SQLite's own sqlite* tables
            ' and xtb_Database_Properties, so those tables are never created, altered or copied;
            ' the Using blocks dispose both connections when the pass ends or throws.
            Using TemplateDB_Connection As SQLiteConnection = cls_MKSQLiteDataAccess.CreateConnection(_TemplateDB_Path)
                Using WorkingDB_Connection As SQLiteConnection = cls_MKSQLiteDataAccess.CreateConnection(_WorkingDB_Path)

                    'load template tables

                    Dim TemplateTables As DataTable = cls_MKSQLiteDataAccess.FireProcedureReturnDT( _
                        TemplateDB_Connection, 0, False, _
                        "select tbl_name, sql from sqlite_master WHERE type='table' AND name not like 'sqlite%' AND name not like 'xtb_Database_Properties'", _
                        Nothing, Nothing _
                       )

                    'load working tables
                    Dim WorkingTables As DataTable = cls_MKSQLiteDataAccess.FireProcedureReturnDT( _
                        WorkingDB_Connection, 0, False, _
                        "select tbl_name from sqlite_master WHERE type='table' AND name not like 'sqlite%' AND name not like 'xtb_Database_Properties'", _
                        Nothing, Nothing _
                       )

                    'check tables in template
                    For Each TemplateTableRow In TemplateTables.Rows

                        _SyncLog &= "    " & TemplateTableRow("tbl_name") & ": "
                        ' Looks the template table up by name in the working list; the number of
                        ' matches picks the case below: one means nothing to do, more than one is
                        ' only logged, and zero triggers creation.
                        Dim FoundWorkingRows() As DataRow = WorkingTables.Select("tbl_name = '" & TemplateTableRow("tbl_name") & "'")

                        If FoundWorkingRows.Length = 1 Then
                            _SyncLog &= "Table already exists" & vbNewLine
                        End If

                        If FoundWorkingRows.Length > 1 Then
                            _SyncLog &= "ERROR: Table already exists (multiple)" & vbNewLine
                        End If

                        If FoundWorkingRows.Length = 0 Then
                            _SyncLog &= "Table is missing! Creating table " & TemplateTableRow("tbl_name")
                            ' The sql column holds the CREATE TABLE statement as stored in the
                            ' template's sqlite_master, so the new table gets the template's
                            ' columns, types and constraints.
                            If cls_MKSQLiteDataAccess.FireProcedure(WorkingDB_Connection, 0, TemplateTableRow("sql"), Nothing) Then
                                _SyncLog &= " ... SUCCESSFUL" & vbNewLine
                            Else
                                _SyncLog &= " ... FAILED!" & vbNewLine
                            End If
                        End If

                    Next
                End Using
            End Using
        Catch ex As Exception
            ' Records the message so the log shows where the pass stopped, then rethrows so that
            ' DoSync and its caller see the failure.
            _SyncLog &= " EXCEPTION: " & ex.Message & vbNewLine
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Adds template columns that are missing from working tables found exactly once. Columns are
    ''' only added, never dropped or retyped. A table missing from the working database is only
    ''' logged, so Sync_Tables must run first for such tables to be covered.
    ''' </summary>
    Function Sync_Columns() As Boolean
        _SyncLog &= "  Synching Columns" & vbNewLine
        Try
            Using TemplateDB_Connection As SQLiteConnection = cls_MKSQLiteDataAccess.CreateConnection(_TemplateDB_Path)
                Using WorkingDB_Connection As SQLiteConnection = cls_MKSQLiteDataAccess.CreateConnection(_WorkingDB_Path)

                    'load template tables
                    Dim TemplateTables As DataTable = cls_MKSQLiteDataAccess.FireProcedureReturnDT( _
                        TemplateDB_Connection, 0, False, _
                        "select tbl_name, sql from sqlite_master WHERE type='table' AND name not like 'sqlite%' AND name not like 'xtb_Database_Properties'", _
                        Nothing, Nothing _
                       )

                    'load working tables
                    Dim WorkingTables As DataTable = cls_MKSQLiteDataAccess.FireProcedureReturnDT( _
                        WorkingDB_Connection, 0, False, _
                        "select tbl_name from sqlite_master WHERE type='table' AND name not like 'sqlite%' AND name not like 'xtb_Database_Properties'", _
                        Nothing, Nothing _
                       )

                    'check tables in template
                    For Each TemplateTableRow In TemplateTables.Rows

                        _SyncLog &= "    " & TemplateTableRow("tbl_name") & ": "
                        Dim FoundWorkingRows() As DataRow = WorkingTables.Select("tbl_name = '" & TemplateTableRow("tbl_name") & "'")

                        If FoundWorkingRows.Length = 1 Then
                            'sync columns
                            _SyncLog &= "Table exists, checking columns ... "

                            'gather columns of template
                            Dim TemplateColumns As DataTable = cls_MKSQLiteDataAccess.FireProcedureReturnDT( _
                                TemplateDB_Connection, 0, False, _
                                "pragma table_info([" & TemplateTableRow("tbl_name") & "])", _
                                Nothing, Nothing _
                               )

                            'gather columns of working db
                            Dim WorkingColumns As DataTable = cls_MKSQLiteDataAccess.FireProcedureReturnDT( _
                                WorkingDB_Connection, 0, False, _
                                "pragma table_info([" & TemplateTableRow("tbl_name") & "])", _
                                Nothing, Nothing _
                               )

                            ' Stays True only if no column had to be added, which decides whether
                            ' the closing all-columns-exist note is written.
                            Dim ColumnsOk As Boolean = True
                            For Each TemplateColumnRow As DataRow In TemplateColumns.Rows
                                Dim WorkingColumnRows() As DataRow = WorkingColumns.Select("name = '" & TemplateColumnRow("name") & "'")
                                If WorkingColumnRows.Length = 0 Then
                                    'add column
                                    ColumnsOk = False
                                    _SyncLog &= vbNewLine & "      Adding Column " & TemplateColumnRow("name") & " ... "
                                    Dim CommandText As String = "ALTER TABLE [" & TemplateTableRow("tbl_name") & "] ADD COLUMN [" & _
                                        TemplateColumnRow("name") & "] " & _
                                        TemplateColumnRow("type")
                                    If cls_MKTypeConverter.NZ(Of Boolean)(TemplateColumnRow("notnull"), False) Then CommandText &= " NOT NULL"
                                    If cls_MKTypeConverter.NZ(TemplateColumnRow("dflt_value"), "") <> "" Then CommandText &= " DEFAULT " & TemplateColumnRow("dflt_value") & ""
                                    If cls_MKSQLiteDataAccess.FireProcedure(WorkingDB_Connection, 0, CommandText, Nothing) Then
                                        ' Once the ALTER succeeds, the rows already in the table
                                        ' are also set explicitly to the default, with the literal
                                        ' shaped by the column's declared type.
                                        If cls_MKTypeConverter.NZ(TemplateColumnRow("dflt_value"), "") <> "" Then
                                            _SyncLog &= "OK, Update: "

                                            CommandText = "UPDATE [" & TemplateTableRow("tbl_name") & "] SET [" & _
                                                TemplateColumnRow("name") & "] = "

                                            ' A numeric default on a column declared INTEGER is
                                            ' used as written. A TEXT default that parses as a
                                            ' date is converted to Date before getSQLFormat. Any
                                            ' other default has its single quotes removed first,
                                            ' e.g. 'new' becomes new, before it is passed to
                                            ' getSQLFormat.
                                            If TemplateColumnRow("type") = "INTEGER" AndAlso IsNumeric(TemplateColumnRow("dflt_value")) Then
                                                CommandText &= TemplateColumnRow("dflt_value")
                                            ElseIf TemplateColumnRow("type") = "TEXT" AndAlso IsDate(TemplateColumnRow("dflt_value")) Then
                                                CommandText &= cls_MKTypeConverter.getSQLFormat(CType(TemplateColumnRow("dflt_value"), Date))
                                            Else
                                                CommandText &= cls_MKTypeConverter.getSQLFormat(TemplateColumnRow("dflt_value").Replace("'", ""))
                                            End If

                                            If cls_MKSQLiteDataAccess.FireProcedure(WorkingDB_Connection, 0, CommandText, Nothing) Then
                                                _SyncLog &= "OK" & vbNewLine
                                            Else
                                                _SyncLog &= "ERROR!" & vbNewLine
                                            End If
                                        Else
                                            _SyncLog &= "OK" & vbNewLine
                                        End If
                                    Else
                                        _SyncLog &= "ERROR!" & vbNewLine
                                    End If
                                End If
                            Next
                            If ColumnsOk Then _SyncLog &= "all columns already exist." & vbNewLine
                        End If

                        ' A duplicated name in the working list gives no single table to compare
                        ' against, so the table is skipped.
                        If FoundWorkingRows.Length > 1 Then
                            _SyncLog &= "ERROR: Table already exists (multiple), column sync is not possible!" & vbNewLine
                        End If

                        If FoundWorkingRows.Length = 0 Then
                            _SyncLog &= "Table is missing, column sync is not possible!" & vbNewLine
                        End If

                    Next
                End Using
            End Using
        Catch ex As Exception
            _SyncLog &= " EXCEPTION: " & ex.Message
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Copies template rows into working tables found exactly once, matching rows on the template's
    ''' single primary key column. Rows whose key is absent are inserted and rows whose key occurs
    ''' once are overwritten; working rows that are not in the template are left untouched.
    ''' </summary>
    Function Sync_Content() As Boolean
        _SyncLog &= "  Synching Content" & vbNewLine
        Try
            Using TemplateDB_Connection As SQLiteConnection = cls_MKSQLiteDataAccess.CreateConnection(_TemplateDB_Path)
                Using WorkingDB_Connection As SQLiteConnection = cls_MKSQLiteDataAccess.CreateConnection(_WorkingDB_Path)
                    'load template tables
                    Dim TemplateTables As DataTable = cls_MKSQLiteDataAccess.FireProcedureReturnDT( _
                        TemplateDB_Connection, 0, False, _
                        "select tbl_name, sql from sqlite_master WHERE type='table' AND name not like 'sqlite%' AND name not like 'xtb_Database_Properties'", _
                        Nothing, Nothing _
                       )

                    'load working tables
                    Dim WorkingTables As DataTable = cls_MKSQLiteDataAccess.FireProcedureReturnDT( _
                        WorkingDB_Connection, 0, False, _
                        "select tbl_name from sqlite_master WHERE type='table' AND name not like 'sqlite%' AND name not like 'xtb_Database_Properties'", _
                        Nothing, Nothing _
                       )

                    'check tables in template
                    For Each TemplateTableRow In TemplateTables.Rows

                        _SyncLog &= "    " & TemplateTableRow("tbl_name") & ": "
                        Dim FoundWorkingRows() As DataRow = WorkingTables.Select("tbl_name = '" & TemplateTableRow("tbl_name") & "'")

                        If FoundWorkingRows.Length = 1 Then
                            'sync content
                            _SyncLog &= "Table exists, checking content ... "

                            ' The whole template table is loaded into memory before any row is
                            ' written.
                            Dim TemplateContent As DataTable = cls_MKSQLiteDataAccess.FireProcedureReturnDT( _
                                TemplateDB_Connection, 0, False, _
                                "SELECT * FROM [" & TemplateTableRow("tbl_name") & "]", _
                                Nothing, Nothing _
                               )

                            ' An empty template table gives nothing to insert or update, so the
                            ' column lookups are skipped.
                            If TemplateContent.Rows.Count > 0 Then
                                Dim TemplateColumns As DataTable = cls_MKSQLiteDataAccess.FireProcedureReturnDT( _
                                    TemplateDB_Connection, 0, False, _
                                    "pragma table_info([" & TemplateTableRow("tbl_name") & "])", _
                                    Nothing, Nothing _
                               )
                                Dim WorkingColumns As DataTable = cls_MKSQLiteDataAccess.FireProcedureReturnDT( _
                                    WorkingDB_Connection, 0, False, _
                                    "pragma table_info([" & TemplateTableRow("tbl_name") & "])", _
                                    Nothing, Nothing _
                               )

                                ' pk is above zero for each column in the primary key, so this
                                ' pass needs a key of exactly one column; tables with no key or a
                                ' composite key are only logged and skipped.
                                Dim idRows() As DataRow = TemplateColumns.Select("pk > 0")
                                If idRows.Length = 0 Then _SyncLog &= "ERROR: no id column found!" & vbNewLine
                                If idRows.Length > 1 Then _SyncLog &= "ERROR: multiple id columns!" & vbNewLine
                                If idRows.Length = 1 Then
                                    Dim idColumn As String = idRows(0)("name")

                                    Dim idFound As Boolean = False
                                    ' Holds the template columns that also exist in the working
                                    ' table. Only these are written, so template columns the
                                    ' working table lacks are ignored; this is why the column pass
                                    ' runs before this one.
                                    Dim ColumnNames As New ArrayList
                                    For Each x As DataRow In TemplateColumns.Rows
                                        If WorkingColumns.Select("name = '" & x("name") & "'").Length = 1 Then

                                            ColumnNames.Add(x("name"))
                                            If x("name") = idColumn Then idFound = True

                                        End If
                                    Next
                                    ' Rows cannot be matched unless the key column is among the
                                    ' shared columns, so without it the whole table is skipped.
                                    If Not idFound Then
                                        _SyncLog &= "ERROR: id column not found in working table!" & vbNewLine
                                    Else
                                        Dim SyncCount As Integer = 0
                                        For Each x As DataRow In TemplateContent.Rows
                                            ' Counts the working rows whose key equals this
                                            ' template row's key. A count of 0 leads to an INSERT
                                            ' and 1 to an UPDATE; any larger count leaves the row
                                            ' alone and it is not counted.
                                            Dim ExistingCount As Integer = cls_MKTypeConverter.NZ(Of Integer)(cls_MKSQLiteDataAccess.FireProcedureReturnScalar(WorkingDB_Connection, 0, "SELECT COUNT(1) FROM [" & TemplateTableRow("tbl_name") & "] WHERE " & idColumn & " = " & cls_MKTypeConverter.getSQLFormat(x(idColumn)), Nothing), 0)

                                            'INSERT
                                            If ExistingCount = 0 Then
                                                ' SyncCount grows for every insert and every update
                                                ' issued, whether or not any value actually differs.
                                                SyncCount += 1
                                                Dim CommandText As String = "INSERT INTO [" & TemplateTableRow("tbl_name") & "] "
                                                Dim FirstLoop As Boolean = True
                                                'build LIST

                                                Dim colnames_str As String = ""
                                                Dim colvalues_str As String = ""
                                                ' Builds matching name and value lists; the first
                                                ' entry gets a space or a tab and each later one a
                                                ' comma. For example, columns id and name give (
                                                ' [id], [name]) VALUES (<tab>id value, name value).
                                                ' The blacklist is not consulted here, so a new row
                                                ' receives every shared column.
                                                For Each ColName As String In ColumnNames
                                                    If FirstLoop Then
                                                        colnames_str &= " "
                                                        colvalues_str &= vbTab
                                                        FirstLoop = False
                                                    Else
                                                        colnames_str &= ", "
                                                        colvalues_str &= ", "
                                                    End If
                                                    colnames_str &= "[" & ColName & "]"
                                                    colvalues_str &= cls_MKTypeConverter.getSQLFormat(x(ColName))
                                                Next
                                                CommandText &= "(" & colnames_str & ") VALUES (" & colvalues_str & ")"

                                                cls_MKSQLiteDataAccess.FireProcedure(WorkingDB_Connection, 0, CommandText, Nothing)
                                            End If

                                            'UPDATE
                                            If ExistingCount = 1 Then
                                                SyncCount += 1

                                                ' Sets each shared column except the key and the
                                                ' blacklisted ones to the template value, limited to
                                                ' the row with the matching key.
                                                Dim CommandText As String = "UPDATE [" & TemplateTableRow("tbl_name") & "] SET"
                                                Dim FirstLoop As Boolean = True
                                                For Each ColName As String In ColumnNames
                                                    ' GoTo jumps to the label just before Next and so
                                                    ' skips this column: the key appears only in WHERE,
                                                    ' and blacklisted columns keep their working value.
                                                    If ColName = idColumn Then GoTo continueUpdateLoop
                                                    If isContentSyncColumnBlacklisted(TemplateTableRow("tbl_name"), ColName) Then GoTo continueUpdateLoop
                                                    If FirstLoop Then CommandText &= " " Else CommandText &= ", "
                                                    CommandText &= "[" & ColName & "] = "
                                                    CommandText &= cls_MKTypeConverter.getSQLFormat(x(ColName))
                                                    FirstLoop = False
continueUpdateLoop:
                                                Next
                                                CommandText &= " WHERE " & idColumn & " = " & cls_MKTypeConverter.getSQLFormat(x(idColumn))

                                                cls_MKSQLiteDataAccess.FireProcedure(WorkingDB_Connection, 0, CommandText, Nothing)

                                            End If
                                        Next
                                        ' Writes one summary line per table, built from the insert
                                        ' and update count.
                                        If SyncCount = 0 Then _SyncLog &= "Tables are already synced." & vbNewLine Else _SyncLog &= "Synced " & SyncCount & " rows." & vbNewLine
                                    End If
                                End If
                            Else
                                _SyncLog &= "Nothing to be synced." & vbNewLine
                            End If

                        End If

                        If FoundWorkingRows.Length > 1 Then
                            _SyncLog &= "Table exists (multiple), content sync is not possible!" & vbNewLine
                        End If

                        If FoundWorkingRows.Length = 0 Then
                            _SyncLog &= "Table is missing, content sync is not possible!" & vbNewLine
                        End If

                    Next
                End Using
            End Using
        Catch ex As Exception
            _SyncLog &= " EXCEPTION: " & ex.Message
            Throw ex
        End Try
    End Function
End Class
