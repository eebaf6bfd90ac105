' Stand-in for SQL Server: runs the T-SQL that FenlaRia sends on SQLite. It translates only those
' constructs, keeps logins, roles, users and stored procedures in its own tables, and answers the
' system procedures and functions that FenlaRia calls.
Imports System.Data.SQLite
Imports System.Text.RegularExpressions

Public Class cls_TSqlEngine
  Implements IDisposable

  Private ReadOnly _Conn As SQLiteConnection
  Private _Trans As SQLiteTransaction
  Private _Login As String = ""
  ''' <summary>While SET FMTONLY ON holds, queries answer their columns without rows and nothing else runs.</summary>
  Private _FmtOnly As Boolean
  Public Property DatabaseName As String = "master"

  Private Class cls_Function
    Inherits SQLiteFunction
    Private ReadOnly _Body As Func(Of Object(), Object)
    Public Sub New(ByVal body As Func(Of Object(), Object))
      _Body = body
    End Sub
    Public Overrides Function Invoke(ByVal args() As Object) As Object
      Return If(_Body(args), DBNull.Value)
    End Function
  End Class

  Private Class cls_Param
    Public Name As String
    Public Type As String
    Public Output As Boolean
  End Class

  Private Shared ReadOnly CatalogSql As String() = {
    "CREATE TABLE IF NOT EXISTS sys_logins (name TEXT PRIMARY KEY COLLATE NOCASE, password TEXT, isntname INTEGER)",
    "CREATE TABLE IF NOT EXISTS sys_srvrolemembers (login TEXT COLLATE NOCASE, role TEXT COLLATE NOCASE)",
    "CREATE TABLE IF NOT EXISTS sys_users (uid INTEGER PRIMARY KEY AUTOINCREMENT, name TEXT UNIQUE COLLATE NOCASE, login TEXT, issqluser INTEGER, isntuser INTEGER, isntgroup INTEGER, issqlrole INTEGER, isapprole INTEGER, password TEXT)",
    "CREATE TABLE IF NOT EXISTS sys_members (memberuid INTEGER, groupuid INTEGER)",
    "CREATE TABLE IF NOT EXISTS sys_procedures (name TEXT PRIMARY KEY COLLATE NOCASE, kind TEXT, params TEXT, body TEXT)",
    "CREATE VIEW IF NOT EXISTS sysusers AS SELECT uid, name, issqluser, isntuser, isntgroup, issqlrole, isapprole FROM sys_users",
    "CREATE VIEW IF NOT EXISTS sysmembers AS SELECT memberuid, groupuid FROM sys_members",
    "INSERT OR IGNORE INTO sys_logins VALUES ('sa', 'sa', 0)",
    "INSERT INTO sys_srvrolemembers SELECT 'sa', 'sysadmin' WHERE NOT EXISTS (SELECT 1 FROM sys_srvrolemembers WHERE login = 'sa')",
    "INSERT OR IGNORE INTO sys_users (name, issqluser, isntuser, isntgroup, issqlrole, isapprole) VALUES ('public', 0, 0, 0, 1, 0), ('db_owner', 0, 0, 0, 1, 0), ('db_datareader', 0, 0, 0, 1, 0), ('db_datawriter', 0, 0, 0, 1, 0), ('db_ddladmin', 0, 0, 0, 1, 0)",
    "INSERT OR IGNORE INTO sys_procedures (name, kind, params) VALUES ('sp_password', 'P', '@old|nvarchar(128)|0' || char(10) || '@new|nvarchar(128)|0' || char(10) || '@loginame|nvarchar(128)|0'), ('sp_addrolemember', 'P', '@rolename|nvarchar(128)|0' || char(10) || '@membername|nvarchar(128)|0')"}

  ''' <summary>Creates the stand-in's own tables in a new or existing database file.</summary>
  Public Shared Sub EnsureCatalog(ByVal databasePath As String)
    Using c As New SQLiteConnection("Data Source=" & databasePath)
      c.Open()
      For Each s As String In CatalogSql
        Using cmd As New SQLiteCommand(s, c)
          cmd.ExecuteNonQuery()
        End Using
      Next
    End Using
  End Sub

  Public Sub New(ByVal databasePath As String)
    _Conn = New SQLiteConnection("Data Source=" & databasePath & ";Default Timeout=30")
    _Conn.Open()
    ' OBJECT_ID answers the object's bare name as text, unlike SQL Server, which returns an
    ' integer object id. OBJECTPROPERTY and COLUMNPROPERTY here expect that name back.
    Bind("OBJECT_ID", 1, Function(a) ObjectName(a(0)))
    Bind("OBJECTPROPERTY", 2, Function(a) ObjectProperty(a(0), a(1)))
    Bind("COLUMNPROPERTY", 3, Function(a) ColumnProperty(a(0), a(1), a(2)))
    ' Only the ServerName property is answered, and every other property gives NULL. SQL Server
    ' also answers properties such as Edition and ProductVersion.
    Bind("SERVERPROPERTY", 1, Function(a) If(UCase(a(0).ToString()) = "SERVERNAME", Environment.MachineName, Nothing))
    Bind("DB_NAME", 0, Function(a) DatabaseName)
    Bind("SUSER_SNAME", 0, Function(a) _Login)
    Bind("USER_ID", 1, Function(a) Scalar("SELECT uid FROM sys_users WHERE name = @p0", a(0)))
    ' Only the one-argument form is bound, so a call that also names a login fails here, while SQL
    ' Server accepts a login as an optional second argument. A role that does not exist gives 0
    ' here, where SQL Server returns NULL for an invalid role.
    Bind("IS_SRVROLEMEMBER", 1, Function(a) If(Scalar("SELECT COUNT(*) FROM sys_srvrolemembers WHERE login = @p0 AND role = @p1", _Login, a(0)) > 0 OrElse
                                                  Scalar("SELECT COUNT(*) FROM sys_srvrolemembers WHERE login = @p0 AND role = 'sysadmin'", _Login) > 0, 1, 0))
  End Sub

  Private Sub Bind(ByVal name As String, ByVal args As Integer, ByVal body As Func(Of Object(), Object))
    _Conn.BindFunction(New SQLiteFunctionAttribute(name, args, FunctionType.Scalar), New cls_Function(body))
  End Sub

  Public Sub Dispose() Implements IDisposable.Dispose
    If _Trans IsNot Nothing Then _Trans.Rollback()
    _Conn.Dispose()
  End Sub

  ''' <summary>Nothing when the login and password match, else the refusal.</summary>
  Public Function Login(ByVal user As String, ByVal password As String, ByVal database As String) As String
    ' Only SQL logins (isntname = 0) can pass, and the database name is taken as given without any
    ' check that it exists. SQL Server also authenticates Windows logins and refuses a database it
    ' cannot open.
    If Scalar("SELECT COUNT(*) FROM sys_logins WHERE name = @p0 AND password = @p1 AND isntname = 0", user, password) = 0 Then
      Return "Login failed for user '" & user & "'."
    End If
    _Login = user
    DatabaseName = database
    Return Nothing
  End Function

  Public Sub BeginTransaction()
    _Trans = _Conn.BeginTransaction()
  End Sub

  Public Sub CommitTransaction()
    If _Trans IsNot Nothing Then _Trans.Commit() : _Trans = Nothing
  End Sub

  Public Sub RollbackTransaction()
    If _Trans IsNot Nothing Then _Trans.Rollback() : _Trans = Nothing
  End Sub

#Region "Helpers"
  Private Function Command(ByVal sql As String, ByVal ParamArray values() As Object) As SQLiteCommand
    Dim cmd As New SQLiteCommand(sql, _Conn, _Trans)
    For i As Integer = 0 To values.Length - 1
      cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
    Next
    Return cmd
  End Function

  Private Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Long
    Using cmd As SQLiteCommand = Command(sql, values)
      Dim v As Object = cmd.ExecuteScalar()
      Return If(v Is Nothing OrElse IsDBNull(v), 0, Convert.ToInt64(v))
    End Using
  End Function

  Private Function NonQuery(ByVal sql As String, ByVal ParamArray values() As Object) As Integer
    Using cmd As SQLiteCommand = Command(sql, values)
      Return cmd.ExecuteNonQuery()
    End Using
  End Function

  Private Shared Function Bare(ByVal name As Object) As String
    Dim s As String = If(name, "").ToString().Replace("[", "").Replace("]", "")
    Return Regex.Replace(s, "^(\w+\.)*", "")
  End Function

  ''' <summary>OBJECT_ID: the object's bare name while it exists, else NULL.</summary>
  Private Function ObjectName(ByVal name As Object) As Object
    If name Is Nothing OrElse IsDBNull(name) Then Return Nothing
    Dim n As String = Bare(name)
    If Scalar("SELECT COUNT(*) FROM sqlite_master WHERE name = @p0 COLLATE NOCASE AND type IN ('table', 'view')", n) > 0 OrElse
       Scalar("SELECT COUNT(*) FROM sys_procedures WHERE name = @p0", n) > 0 Then Return n
    Return Nothing
  End Function

  Private Function ObjectProperty(ByVal id As Object, ByVal prop As Object) As Object
    If id Is Nothing OrElse IsDBNull(id) Then Return Nothing
    Dim kind As String = Nothing
    Using cmd As SQLiteCommand = Command("SELECT type FROM sqlite_master WHERE name = @p0 COLLATE NOCASE UNION ALL SELECT kind FROM sys_procedures WHERE name = @p0", id)
      kind = TryCast(cmd.ExecuteScalar(), String)
    End Using
    Dim wanted As String = Nothing
    Select Case UCase(prop.ToString())
      Case "ISTABLE", "ISUSERTABLE" : wanted = "table"
      Case "ISVIEW" : wanted = "view"
      Case "ISPROCEDURE" : wanted = "P"
      Case "ISTABLEFUNCTION" : wanted = "TF"
      Case "ISINLINEFUNCTION" : wanted = "IF"
      Case "ISSCALARFUNCTION" : wanted = "FN"
      Case Else : Return Nothing
    End Select
    Return If(kind = wanted, 1, 0)
  End Function

  Private Function ColumnProperty(ByVal id As Object, ByVal column As Object, ByVal prop As Object) As Object
    If id Is Nothing OrElse IsDBNull(id) Then Return Nothing
    Dim tableSql As String = Nothing
    Using cmd As SQLiteCommand = Command("SELECT sql FROM sqlite_master WHERE name = @p0 COLLATE NOCASE", id)
      tableSql = TryCast(cmd.ExecuteScalar(), String)
    End Using
    Using cmd As SQLiteCommand = Command("PRAGMA table_info([" & id.ToString() & "])")
      Using r As SQLiteDataReader = cmd.ExecuteReader()
        While r.Read()
          If String.Equals(r("name").ToString(), column.ToString(), StringComparison.OrdinalIgnoreCase) Then
            Select Case UCase(prop.ToString())
              Case "ALLOWSNULL" : Return If(Convert.ToInt32(r("notnull")) = 0 AndAlso Convert.ToInt32(r("pk")) = 0, 1, 0)
              Case "ISIDENTITY" : Return If(Convert.ToInt32(r("pk")) > 0 AndAlso If(tableSql, "").ToUpperInvariant().Contains("AUTOINCREMENT"), 1, 0)
              Case Else : Return Nothing
            End Select
          End If
        End While
      End Using
    End Using
    Return Nothing
  End Function
#End Region

#Region "Translation"
  ''' <summary>Turns the T-SQL that FenlaRia sends into SQLite.</summary>
  Private Function Translate(ByVal sql As String) As String
    Dim s As String = sql
    s = Regex.Replace(s, "\[?\b(master|sys|dbo)\]?\.(?=\[?\w)", "", RegexOptions.IgnoreCase)
    s = Regex.Replace(s, "\bN'", "'")
    ' Any seed and increment in IDENTITY(seed, increment) are dropped, so new keys follow SQLite's
    ' AUTOINCREMENT instead of starting at the declared seed and stepping by the declared
    ' increment as in SQL Server.
    s = Regex.Replace(s, "\b(INT|BIGINT|SMALLINT)\s+IDENTITY\s*(\(\s*\d+\s*,\s*\d+\s*\))?(\s+NOT\s+NULL)?(\s+PRIMARY\s+KEY)?(\s+CLUSTERED)?", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
    s = Regex.Replace(s, "\(\s*max\s*\)", "(-1)", RegexOptions.IgnoreCase)
    ' @@IDENTITY and SCOPE_IDENTITY() both become last_insert_rowid(), so they cannot differ here.
    ' In SQL Server, @@IDENTITY also reflects inserts made by triggers.
    s = Regex.Replace(s, "\bSCOPE_IDENTITY\s*\(\s*\)|@@IDENTITY\b", "last_insert_rowid()", RegexOptions.IgnoreCase)
    s = Regex.Replace(s, "\bGETDATE\s*\(\s*\)", "datetime('now', 'localtime')", RegexOptions.IgnoreCase)
    s = Regex.Replace(s, "\bISNULL\s*\(", "IFNULL(", RegexOptions.IgnoreCase)
    ' SQLite's LENGTH counts trailing spaces, while SQL Server's LEN ignores them, so 'ab  ' gives
    ' 4 here and 2 there.
    s = Regex.Replace(s, "\bLEN\s*\(", "LENGTH(", RegexOptions.IgnoreCase)
    s = Regex.Replace(s, "\bWITH\s*\(\s*NOLOCK\s*\)", "", RegexOptions.IgnoreCase)
    s = Regex.Replace(s, "^\s*DELETE\s+(?!FROM\b)", "DELETE FROM ", RegexOptions.IgnoreCase)
    Dim top As Match = Regex.Match(s, "^\s*SELECT\s+(DISTINCT\s+)?TOP\s*\(?\s*(\d+)\s*\)?\s+", RegexOptions.IgnoreCase)
    If top.Success Then s = "SELECT " & top.Groups(1).Value & s.Substring(top.Length).TrimEnd().TrimEnd(";"c) & " LIMIT " & top.Groups(2).Value
    If Regex.IsMatch(s, "\bINFORMATION_SCHEMA\.COLUMNS\b", RegexOptions.IgnoreCase) Then
      FillInformationSchema()
      s = Regex.Replace(s, "\bINFORMATION_SCHEMA\.COLUMNS\b", "temp.information_schema_columns", RegexOptions.IgnoreCase)
    End If
    Return s
  End Function

  ''' <summary>Fills a temporary table with the columns of every table, as INFORMATION_SCHEMA.COLUMNS holds them.</summary>
  Private Sub FillInformationSchema()
    NonQuery("CREATE TEMP TABLE IF NOT EXISTS information_schema_columns (TABLE_NAME TEXT COLLATE NOCASE, COLUMN_NAME TEXT COLLATE NOCASE, ORDINAL_POSITION INTEGER, IS_NULLABLE TEXT, DATA_TYPE TEXT, CHARACTER_MAXIMUM_LENGTH INTEGER)")
    NonQuery("DELETE FROM temp.information_schema_columns")
    Dim tables As New List(Of String)
    Using cmd As SQLiteCommand = Command("SELECT name FROM main.sqlite_master WHERE type = 'table' AND name NOT LIKE 'sqlite%' AND name NOT LIKE 'sys!_%' ESCAPE '!'")
      Using r As SQLiteDataReader = cmd.ExecuteReader()
        While r.Read() : tables.Add(r.GetString(0)) : End While
      End Using
    End Using
    For Each t As String In tables
      NonQuery("INSERT INTO temp.information_schema_columns SELECT @p0, name, cid + 1, CASE WHEN ""notnull"" = 0 THEN 'YES' ELSE 'NO' END, lower(rtrim(type, '0123456789()- ')), " &
               "CASE WHEN lower(type) LIKE '%char%' OR lower(type) LIKE '%text%' THEN CAST(COALESCE(NULLIF(rtrim(substr(type, instr(type, '(') + 1), ')'), ''), '-1') AS INTEGER) END FROM pragma_table_info(@p0)", t)
    Next
  End Sub
#End Region

#Region "Execution"
  ''' <summary>Runs a SQL batch and ends it with a final DONE.</summary>
  Public Sub ExecuteBatch(ByVal sql As String, ByVal w As cls_TdsWriter)
    Run(sql, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), w, &HFD, Nothing)
    w.Done(0, 0, 0)
  End Sub

  ''' <summary>
  ''' Runs the statements of a batch or procedure body. Returns False after an error, which has
  ''' then been written. status receives the value of a RETURN.
  ''' </summary>
  Private Function Run(ByVal sql As String, ByVal params As Dictionary(Of String, Object), ByVal w As cls_TdsWriter, ByVal doneToken As Byte, ByRef status As Integer?) As Boolean
    Try
      If Regex.IsMatch(sql, "^\s*CREATE\s+(PROC|PROCEDURE|FUNCTION)\b", RegexOptions.IgnoreCase) Then
        CreateRoutine(sql)
        w.Done(1, 0, 0, doneToken)
        Return True
      End If
      For Each stmt As String In SplitOutside(Regex.Replace(sql, "\s(SET\s+[A-Z_]+\s+(ON|OFF))\b", ";$1", RegexOptions.IgnoreCase), ";"c)
        Dim s As String = stmt.Trim()
        Dim opt As Match = Regex.Match(s, "^SET\s+(\w+)\s+(ON|OFF)\b\s*", RegexOptions.IgnoreCase)
        While opt.Success
          If UCase(opt.Groups(1).Value) = "FMTONLY" Then _FmtOnly = UCase(opt.Groups(2).Value) = "ON"
          s = s.Substring(opt.Length)
          opt = Regex.Match(s, "^SET\s+(\w+)\s+(ON|OFF)\b\s*", RegexOptions.IgnoreCase)
        End While
        If s = "" Then Continue For
        Dim m As Match = Regex.Match(s, "^RETURN\b\s*(.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        If m.Success Then
          status = If(m.Groups(1).Value = "", 0, Convert.ToInt32(Evaluate(m.Groups(1).Value, params)))
          Return True
        End If
        m = Regex.Match(s, "^SET\s+(@\w+)\s*=\s*(.+)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        If m.Success Then params(m.Groups(1).Value) = Evaluate(m.Groups(2).Value, params) : Continue For
        m = Regex.Match(s, "^(BEGIN\s+TRAN|COMMIT|ROLLBACK)", RegexOptions.IgnoreCase)
        If m.Success Then
          Select Case UCase(m.Groups(1).Value.Substring(0, 1))
            Case "B" : BeginTransaction()
            Case "C" : CommitTransaction()
            Case Else : RollbackTransaction()
          End Select
          w.Done(1, 0, 0, doneToken)
          Continue For
        End If
        m = Regex.Match(s, "^EXEC(UTE)?\s+([\w\.\[\]]+)\s*(.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
        If m.Success Then
          ExecProcedure(Bare(m.Groups(2).Value), ParseArguments(m.Groups(3).Value, params), w, False)
          Continue For
        End If
        If _FmtOnly AndAlso Not Regex.IsMatch(s, "^SELECT\b", RegexOptions.IgnoreCase) Then Continue For
        Query(Translate(s), params, w, doneToken)
      Next
      Return True
    Catch ex As cls_AlreadyReported
      Return False
    Catch ex As Exception
      ' Every error is reported as number 50000, state 1, severity 16, with SQLite's or .NET's
      ' message. SQL Server errors carry their own numbers and texts.
      w.ErrorToken(50000, 1, 16, If(TypeOf ex Is SQLiteException, CType(ex, SQLiteException).Message, ex.Message))
      w.Done(2, 0, 0, doneToken)
      Return False
    End Try
  End Function

  ''' <summary>Splits on a separator that stands outside quotes and brackets.</summary>
  Private Shared Function SplitOutside(ByVal text As String, ByVal separator As Char) As List(Of String)
    Dim parts As New List(Of String)
    Dim sb As New StringBuilder()
    Dim quote As Char = Nothing
    For Each c As Char In text
      If quote <> Nothing Then
        If c = quote Then quote = Nothing
      ElseIf c = "'"c OrElse c = """"c Then
        quote = c
      ElseIf c = "["c Then
        quote = "]"c
      ElseIf c = separator Then
        parts.Add(sb.ToString()) : sb.Clear() : Continue For
      End If
      sb.Append(c)
    Next
    parts.Add(sb.ToString())
    Return parts
  End Function

  Private Function Evaluate(ByVal expression As String, ByVal params As Dictionary(Of String, Object)) As Object
    Using cmd As SQLiteCommand = Bound("SELECT " & Translate(expression), params)
      Return cmd.ExecuteScalar()
    End Using
  End Function

  Private Function Bound(ByVal sql As String, ByVal params As Dictionary(Of String, Object)) As SQLiteCommand
    Dim cmd As New SQLiteCommand(sql, _Conn, _Trans)
    For Each p As KeyValuePair(Of String, Object) In params
      If Regex.IsMatch(sql, Regex.Escape(p.Key) & "\b", RegexOptions.IgnoreCase) Then cmd.Parameters.AddWithValue(p.Key, If(p.Value, DBNull.Value))
    Next
    Return cmd
  End Function

  ''' <summary>Runs one statement and writes its result set or its row count.</summary>
  Private Sub Query(ByVal sql As String, ByVal params As Dictionary(Of String, Object), ByVal w As cls_TdsWriter, ByVal doneToken As Byte)
    Using cmd As SQLiteCommand = Bound(sql, params)
      Using r As SQLiteDataReader = cmd.ExecuteReader()
        If r.FieldCount = 0 Then
          Dim n As Integer = r.RecordsAffected
          w.Done(If(n >= 0, &H11, 1), 0, Math.Max(n, 0), doneToken)
          Return
        End If
        Dim rows As New List(Of Object())
        While Not _FmtOnly AndAlso r.Read()
          Dim values(r.FieldCount - 1) As Object
          r.GetValues(values)
          rows.Add(values)
        End While
        Dim auto As New HashSet(Of Integer)
        Try
          For Each sr As DataRow In r.GetSchemaTable().Rows
            If Not IsDBNull(sr("IsAutoIncrement")) AndAlso CBool(sr("IsAutoIncrement")) Then auto.Add(CInt(sr("ColumnOrdinal")))
          Next
        Catch
        End Try
        Dim cols As New List(Of cls_TdsColumn)
        For i As Integer = 0 To r.FieldCount - 1
          Dim sample As Object = Nothing
          For Each row As Object() In rows
            If Not IsDBNull(row(i)) Then sample = row(i) : Exit For
          Next
          cols.Add(New cls_TdsColumn With {.Name = r.GetName(i), .Type = cls_TdsColumn.TypeOf_(r.GetDataTypeName(i), sample), .Identity = auto.Contains(i)})
        Next
        WriteRows(w, cols, rows, doneToken)
      End Using
    End Using
  End Sub

  Private Shared Sub WriteRows(ByVal w As cls_TdsWriter, ByVal cols As List(Of cls_TdsColumn), ByVal rows As List(Of Object()), ByVal doneToken As Byte)
    w.ColMetadata(cols)
    For Each row As Object() In rows
      w.Row(cols, row)
    Next
    w.Done(&H11, &HC1, rows.Count, doneToken)
  End Sub

  ''' <summary>Positional or named (@p = value) arguments of an EXEC, evaluated.</summary>
  Private Function ParseArguments(ByVal text As String, ByVal params As Dictionary(Of String, Object)) As List(Of KeyValuePair(Of String, Object))
    Dim args As New List(Of KeyValuePair(Of String, Object))
    If text.Trim() = "" Then Return args
    For Each p As String In SplitOutside(text, ","c)
      Dim m As Match = Regex.Match(p, "^\s*(@\w+)\s*=\s*(.*)$", RegexOptions.Singleline)
      Dim expr As String = If(m.Success, m.Groups(2).Value, p)
      expr = Regex.Replace(expr, "\s+OUT(PUT)?\s*$", "", RegexOptions.IgnoreCase)
      args.Add(New KeyValuePair(Of String, Object)(If(m.Success, m.Groups(1).Value, Nothing), Evaluate(expr, params)))
    Next
    Return args
  End Function
#End Region

#Region "Procedures"
  Private Sub CreateRoutine(ByVal sql As String)
    Dim m As Match = Regex.Match(sql, "^\s*CREATE\s+(PROC|PROCEDURE|FUNCTION)\s+([\w\.\[\]]+)\s*\(?(.*?)\)?\s*(RETURNS\s+(.*?)\s+)?AS\s+(.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
    If Not m.Success Then Throw New ApplicationException("Incorrect syntax near 'CREATE'.")
    Dim kind As String = "P"
    If UCase(m.Groups(1).Value) = "FUNCTION" Then
      Dim returns As String = m.Groups(5).Value.Trim().ToUpperInvariant()
      kind = If(returns = "TABLE", "IF", If(returns.StartsWith("@"), "TF", "FN"))
    End If
    Dim declared As New List(Of String)
    For Each p As Match In Regex.Matches(m.Groups(3).Value, "(@\w+)\s+([\w]+(\s*\([^)]*\))?)(\s*=\s*[^,]+)?(\s+OUT(PUT)?)?", RegexOptions.IgnoreCase)
      declared.Add(p.Groups(1).Value & "|" & p.Groups(2).Value & "|" & If(p.Groups(5).Success, "1", "0"))
    Next
    ' An existing routine of the same name is silently replaced. In SQL Server, CREATE PROCEDURE
    ' or CREATE FUNCTION fails when the name is already taken.
    NonQuery("INSERT OR REPLACE INTO sys_procedures VALUES (@p0, @p1, @p2, @p3)", Bare(m.Groups(2).Value), kind, String.Join(vbLf, declared), m.Groups(6).Value)
  End Sub

  Private Function DeclaredParams(ByVal name As String) As List(Of cls_Param)
    Dim list As New List(Of cls_Param)
    Using cmd As SQLiteCommand = Command("SELECT params FROM sys_procedures WHERE name = @p0", name)
      Dim text As String = TryCast(cmd.ExecuteScalar(), String)
      If text Is Nothing Then Return Nothing
      For Each line As String In text.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Dim f As String() = line.Split("|"c)
        list.Add(New cls_Param With {.Name = f(0), .Type = f(1), .Output = f(2) = "1"})
      Next
    End Using
    Return list
  End Function

  ''' <summary>
  ''' Runs a system procedure or a stored one. For an RPC the return status and output parameters
  ''' are written too; the caller ends with DONEPROC.
  ''' </summary>
  Private Function ExecProcedure(ByVal name As String, ByVal args As List(Of KeyValuePair(Of String, Object)), ByVal w As cls_TdsWriter, ByVal rpc As Boolean) As Boolean
    Dim values As New List(Of Object)
    For Each a As KeyValuePair(Of String, Object) In args
      values.Add(If(IsDBNull(a.Value), Nothing, a.Value))
    Next
    If SystemProcedure(name.ToLowerInvariant(), values, w) Then
      If rpc Then w.ReturnStatus(0)
      Return True
    End If
    Dim declared As List(Of cls_Param) = DeclaredParams(name)
    If declared Is Nothing Then Throw New ApplicationException("Could not find stored procedure '" & name & "'.")
    Dim params As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    For i As Integer = 0 To declared.Count - 1
      params(declared(i).Name) = Nothing
    Next
    For i As Integer = 0 To args.Count - 1
      Dim key As String = If(args(i).Key, If(i < declared.Count, declared(i).Name, Nothing))
      If key IsNot Nothing Then params(key) = args(i).Value
    Next
    Dim body As String = Nothing
    Using cmd As SQLiteCommand = Command("SELECT body FROM sys_procedures WHERE name = @p0", name)
      body = cmd.ExecuteScalar().ToString()
    End Using
    Dim status As Integer? = Nothing
    Dim ok As Boolean = Run(body, params, w, &HFF, status)
    If rpc AndAlso ok Then
      w.ReturnStatus(If(status, 0))
      For i As Integer = 0 To declared.Count - 1
        If declared(i).Output Then w.ReturnValue(i + 1, declared(i).Name, cls_TdsColumn.TypeOf_(declared(i).Type, params(declared(i).Name)), params(declared(i).Name))
      Next
    End If
    If Not ok Then Throw New cls_AlreadyReported()
    Return True
  End Function

  ''' <summary>Raised once an error has been written, so that it is not written twice.</summary>
  Private Class cls_AlreadyReported
    Inherits Exception
  End Class

  Private Shared Function Arg(ByVal values As List(Of Object), ByVal i As Integer) As Object
    Return If(i < values.Count, values(i), Nothing)
  End Function

  ''' <summary>The system procedures FenlaRia calls, on the stand-in's own tables.</summary>
  Private Function SystemProcedure(ByVal name As String, ByVal v As List(Of Object), ByVal w As cls_TdsWriter) As Boolean
    Select Case name
      Case "sp_setapprole"
        If Scalar("SELECT COUNT(*) FROM sys_users WHERE name = @p0 AND isapprole = 1 AND password = @p1", Arg(v, 0), Arg(v, 1)) = 0 Then Throw New ApplicationException("Application role activation failed.")
        _Login = "approle:" & Arg(v, 0).ToString()
      Case "sp_addapprole"
        NonQuery("INSERT INTO sys_users (name, issqluser, isntuser, isntgroup, issqlrole, isapprole, password) VALUES (@p0, 0, 0, 0, 0, 1, @p1)", Arg(v, 0), Arg(v, 1))
      Case "sp_addlogin"
        If Scalar("SELECT COUNT(*) FROM sys_logins WHERE name = @p0", Arg(v, 0)) > 0 Then Throw New ApplicationException("The server principal '" & Arg(v, 0).ToString() & "' already exists.")
        NonQuery("INSERT INTO sys_logins VALUES (@p0, @p1, 0)", Arg(v, 0), If(Arg(v, 1), ""))
      Case "sp_grantlogin"
        NonQuery("INSERT OR REPLACE INTO sys_logins VALUES (@p0, NULL, 1)", Arg(v, 0))
      Case "sp_droplogin", "sp_revokelogin"
        If NonQuery("DELETE FROM sys_logins WHERE name = @p0", Arg(v, 0)) = 0 Then Throw New ApplicationException("'" & Arg(v, 0).ToString() & "' is not a valid login or you do not have permission.")
        NonQuery("DELETE FROM sys_srvrolemembers WHERE login = @p0", Arg(v, 0))
      Case "sp_addsrvrolemember"
        NonQuery("INSERT INTO sys_srvrolemembers SELECT @p0, @p1 WHERE NOT EXISTS (SELECT 1 FROM sys_srvrolemembers WHERE login = @p0 AND role = @p1)", Arg(v, 0), Arg(v, 1))
      Case "sp_dropsrvrolemember"
        NonQuery("DELETE FROM sys_srvrolemembers WHERE login = @p0 AND role = @p1", Arg(v, 0), Arg(v, 1))
      Case "sp_grantdbaccess"
        Dim login As String = Arg(v, 0).ToString()
        If Scalar("SELECT COUNT(*) FROM sys_logins WHERE name = @p0", login) = 0 Then Throw New ApplicationException("'" & login & "' is not a valid login or you do not have permission.")
        Dim nt As Integer = If(login.Contains("\"), 1, 0)
        NonQuery("INSERT INTO sys_users (name, login, issqluser, isntuser, isntgroup, issqlrole, isapprole) VALUES (@p0, @p1, @p2, @p3, 0, 0, 0)", If(Arg(v, 1), login), login, 1 - nt, nt)
      Case "sp_revokedbaccess"
        NonQuery("DELETE FROM sys_members WHERE memberuid = (SELECT uid FROM sys_users WHERE name = @p0)", Arg(v, 0))
        If NonQuery("DELETE FROM sys_users WHERE name = @p0 AND issqlrole = 0", Arg(v, 0)) = 0 Then Throw New ApplicationException("User '" & Arg(v, 0).ToString() & "' does not exist in the current database.")
      Case "sp_addrolemember"
        Dim role As Long = Scalar("SELECT uid FROM sys_users WHERE name = @p0 AND issqlrole = 1", Arg(v, 0))
        Dim member As Long = Scalar("SELECT uid FROM sys_users WHERE name = @p0", Arg(v, 1))
        If role = 0 OrElse member = 0 Then Throw New ApplicationException("Cannot add the principal '" & Convert.ToString(Arg(v, 1)) & "' to the role '" & Convert.ToString(Arg(v, 0)) & "'.")
        NonQuery("INSERT INTO sys_members VALUES (@p0, @p1)", member, role)
      Case "sp_password"
        ' A NULL old password skips the comparison here for whichever login is current. SQL Server
        ' accepts a NULL old password only from principals allowed to alter any login.
        If NonQuery("UPDATE sys_logins SET password = @p1 WHERE name = @p0 AND (@p2 IS NULL OR password = @p2)", If(Arg(v, 2), _Login), Arg(v, 1), Arg(v, 0)) = 0 Then Throw New ApplicationException("The password could not be changed.")
      Case "sp_procedure_params_100_managed", "sp_procedure_params_managed"
        ProcedureParams(Bare(Arg(v, 0)), w)
        Return True
      Case Else
        Return False
    End Select
    w.Done(1, 0, 0, &HFF)
    Return True
  End Function

  ''' <summary>The parameter rowset that SqlCommandBuilder.DeriveParameters reads.</summary>
  Private Sub ProcedureParams(ByVal name As String, ByVal w As cls_TdsWriter)
    Dim declared As List(Of cls_Param) = DeclaredParams(name)
    If declared Is Nothing Then Throw New ApplicationException("Could not find stored procedure '" & name & "'.")
    Dim cols As New List(Of cls_TdsColumn)
    For Each c As String In {"PARAMETER_NAME:N", "PARAMETER_TYPE:S", "MANAGED_DATA_TYPE:S", "CHARACTER_MAXIMUM_LENGTH:I", "NUMERIC_PRECISION:S", "NUMERIC_SCALE:S", "TYPE_CATALOG_NAME:N", "TYPE_SCHEMA_NAME:N", "TYPE_NAME:N", "XML_CATALOGNAME:N", "XML_SCHEMANAME:N", "XML_SCHEMACOLLECTIONNAME:N", "SS_DATETIME_PRECISION:S"}
      Dim f As String() = c.Split(":"c)
      cols.Add(New cls_TdsColumn With {.Name = f(0), .Type = If(f(1) = "N", enm_TdsType.NVarChar, If(f(1) = "S", enm_TdsType.SmallInt, enm_TdsType.Int))})
    Next
    Dim rows As New List(Of Object()) From {New Object() {"@RETURN_VALUE", 4, 8, Nothing, 10, 0, Nothing, Nothing, "int", Nothing, Nothing, Nothing, Nothing}}
    For Each p As cls_Param In declared
      Dim t As String = Regex.Replace(p.Type, "\(.*$", "").ToLowerInvariant()
      Dim sizeMatch As Match = Regex.Match(p.Type, "\(\s*(\d+|max)")
      Dim size As Object = If(sizeMatch.Success, If(sizeMatch.Groups(1).Value.ToLower() = "max", -1, CInt(sizeMatch.Groups(1).Value)), Nothing)
      Dim managed As Integer = Array.IndexOf({"bigint", "binary", "bit", "char", "datetime", "decimal", "float", "image", "int", "money", "nchar", "ntext", "nvarchar", "real", "uniqueidentifier", "smalldatetime", "smallint", "smallmoney", "text", "timestamp", "tinyint", "varbinary", "varchar"}, t)
      ' Decimal parameters are reported with precision 18 and scale 0 whatever the declaration
      ' says, while SQL Server reports the declared precision and scale.
      rows.Add(New Object() {p.Name, If(p.Output, 2, 1), If(managed < 0, 12, managed), size, If(t = "decimal", 18, Nothing), If(t = "decimal", 0, Nothing), Nothing, Nothing, t, Nothing, Nothing, Nothing, Nothing})
    Next
    WriteRows(w, cols, rows, &HFF)
  End Sub
#End Region

#Region "RPC"
  ''' <summary>Reads an RPC request (a stored procedure by name, or sp_executesql) and runs it.</summary>
  Public Sub ExecuteRpc(ByVal p As Byte(), ByVal offset As Integer, ByVal w As cls_TdsWriter)
    Dim r As New BinaryReader(New MemoryStream(p, offset, p.Length - offset), Encoding.Unicode)
    Dim nameLength As Integer = r.ReadUInt16()
    Dim name As String
    If nameLength = &HFFFF Then
      ' Of the well-known procedure ids, only 10 (sp_executesql) is recognized. Any other becomes
      ' sp_unknown and then fails as a stored procedure that cannot be found.
      name = If(r.ReadUInt16() = 10, "sp_executesql", "sp_unknown")
    Else
      name = Encoding.Unicode.GetString(r.ReadBytes(nameLength * 2))
    End If
    r.ReadUInt16()
    Dim args As New List(Of KeyValuePair(Of String, Object))
    While r.BaseStream.Position < r.BaseStream.Length
      Dim pn As String = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
      r.ReadByte()
      args.Add(New KeyValuePair(Of String, Object)(If(pn = "", Nothing, pn), ReadValue(r)))
    End While
    Try
      If name = "sp_executesql" Then
        Dim params As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        ' The declaration string in the second argument is skipped, and parameters are bound by
        ' the names the client sent. No output parameter values are written back, whereas SQL
        ' Server checks the parameters against the declaration and returns output values.
        For i As Integer = 2 To args.Count - 1
          params(args(i).Key) = args(i).Value
        Next
        If Run(args(0).Value.ToString(), params, w, &HFF, Nothing) Then w.ReturnStatus(0)
      Else
        ExecProcedure(Bare(name), args, w, True)
      End If
    Catch ex As cls_AlreadyReported
    Catch ex As Exception
      w.ErrorToken(50000, 1, 16, ex.Message)
    End Try
    w.Done(0, 0, 0, &HFE)
  End Sub

  Private Shared Function ReadPlp(ByVal r As BinaryReader) As Byte()
    Dim total As ULong = r.ReadUInt64()
    If total = ULong.MaxValue Then Return Nothing
    Dim ms As New MemoryStream()
    Do
      Dim chunk As Integer = CInt(r.ReadUInt32())
      If chunk = 0 Then Exit Do
      ms.Write(r.ReadBytes(chunk), 0, chunk)
    Loop
    Return ms.ToArray()
  End Function

  ''' <summary>Reads a TYPE_INFO and the value that follows it.</summary>
  Private Shared Function ReadValue(ByVal r As BinaryReader) As Object
    Dim t As Byte = r.ReadByte()
    Select Case t
      Case &H30 : Return CLng(r.ReadByte())
      Case &H34 : Return CLng(r.ReadInt16())
      Case &H38 : Return CLng(r.ReadInt32())
      Case &H7F : Return r.ReadInt64()
      Case &H32 : Return r.ReadByte() <> 0
      Case &H3E : Return r.ReadDouble()
      Case &H3B : Return CDbl(r.ReadSingle())
      Case &H26, &H68, &H6D, &H6F, &H6E, &H24
        r.ReadByte()
        Dim len As Integer = r.ReadByte()
        If len = 0 Then Return DBNull.Value
        Dim b As Byte() = r.ReadBytes(len)
        Select Case t
          Case &H26 : Return If(len = 1, CLng(b(0)), If(len = 2, CLng(BitConverter.ToInt16(b, 0)), If(len = 4, CLng(BitConverter.ToInt32(b, 0)), BitConverter.ToInt64(b, 0))))
          Case &H68 : Return b(0) <> 0
          Case &H6D : Return If(len = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
          Case &H6E : Return If(len = 4, BitConverter.ToInt32(b, 0) / 10000.0, ((CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000.0)
          Case &H24 : Return New Guid(b).ToString()
          Case Else
            If len = 4 Then Return New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
            Return New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(BitConverter.ToUInt32(b, 4) / 0.3)
        End Select
      Case &H6A, &H6C
        r.ReadByte() : r.ReadByte()
        Dim scale As Integer = r.ReadByte()
        Dim len As Integer = r.ReadByte()
        If len = 0 Then Return DBNull.Value
        Dim sign As Byte = r.ReadByte()
        Dim mag As Byte() = r.ReadBytes(len - 1)
        Dim n As Double = 0
        For i As Integer = mag.Length - 1 To 0 Step -1
          n = n * 256 + mag(i)
        Next
        ' Decimal and numeric values become Double, so digits beyond about 15 significant places
        ' are lost, unlike SQL Server, which keeps them exact.
        Return If(sign = 1, 1, -1) * n / Math.Pow(10, scale)
      Case &H28, &H29, &H2A, &H2B
        Dim scale As Integer = If(t = &H28, 0, r.ReadByte())
        Dim len As Integer = r.ReadByte()
        If len = 0 Then Return DBNull.Value
        Dim b As Byte() = r.ReadBytes(len)
        Dim timeLen As Integer = If(t = &H28, 0, If(scale <= 2, 3, If(scale <= 4, 4, 5)))
        Dim ticks As Long = 0
        For i As Integer = timeLen - 1 To 0 Step -1
          ticks = ticks * 256 + b(i)
        Next
        Dim d As Date = Date.MinValue
        If t <> &H29 Then d = d.AddDays(b(timeLen) + b(timeLen + 1) * 256 + b(timeLen + 2) * 65536)
        Return d.AddTicks(ticks * CLng(Math.Pow(10, 7 - scale)))
      Case &HE7, &HA7, &HEF, &HAF, &HA5, &HAD
        Dim maxLen As Integer = r.ReadUInt16()
        Dim text As Boolean = t <> &HA5 AndAlso t <> &HAD
        If text Then r.ReadBytes(5)
        Dim b As Byte()
        If maxLen = &HFFFF Then
          b = ReadPlp(r)
        Else
          Dim len As Integer = r.ReadUInt16()
          b = If(len = &HFFFF, Nothing, r.ReadBytes(len))
        End If
        If b Is Nothing Then Return DBNull.Value
        If Not text Then Return b
        Return If(t = &HE7 OrElse t = &HEF, Encoding.Unicode.GetString(b), Encoding.GetEncoding(1252).GetString(b))
      Case Else
        Throw New NotSupportedException("The stand-in reads no parameters of TDS type " & t.ToString("X2") & ".")
    End Select
  End Function
#End Region
End Class
