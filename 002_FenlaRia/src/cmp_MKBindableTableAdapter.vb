' Wraps a DataSet in a BindingSource and keeps it in step with SQL Server. The first table is
' filled by a SELECT on a table or view, by a stored procedure, or from a semicolon-separated
' value list. Changes go back through INSERT, UPDATE and DELETE statements built per update table.
' Fill stores its parameters in _last_Filter_Array so ReFresh, FillAfterUpdate and UpdateRows can
' repeat them. Update collects changed rows and hands them to UpdateRows, which walks UpdateTables
' in order for writes and in reverse for deletes. DataTable events are relayed as cancellable
' before/after events, and _IsFilling, _semFill and _semUpdate stop fill and update from
' re-entering each other.
Imports System.Data.SqlClient
Imports System.ComponentModel
Imports System.ComponentModel.Design
Imports System.IO
Imports System.Windows.Forms
Imports System.Runtime.Serialization.Formatters.Binary

''' <summary>
''' ListBindable marks the component as usable as a list data source, and the Designer attribute
''' sends design-time editing through cls_MKBindableTableAdapter_Designer.
''' </summary>
<ListBindable(True), _
Designer(GetType(cls_MKBindableTableAdapter_Designer), GetType(System.ComponentModel.Design.IDesigner))> _
Public Class cmp_MKBindableTableAdapter
    Inherits BindingSource
    Implements INotifyPropertyChanged

    ''' <summary>
    ''' Container created by InitializeComponent and disposed in Dispose.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Designer constructor: runs the parameterless constructor first, then registers with the
    ''' form's container so the container disposes this component together with the form.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New(ByVal container As System.ComponentModel.IContainer)
        ' MyClass.New calls this class's own parameterless constructor, so InitializeComponent has
        ' run before the component is added to the container.
        MyClass.New()

        'Required for Windows.Forms Class Composition Designer support
        If (container IsNot Nothing) Then
            container.Add(Me)
        End If

    End Sub

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        components = New System.ComponentModel.Container()
    End Sub

    ''' <summary>
    ''' Parameterless constructor used by the designer. The connection stays Nothing, so at run time
    ''' Connection falls back to D_GetFormConnection.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        MyBase.New()
        'This call is required by the Component Designer.
        InitializeComponent()
        'Add any initialization after the InitializeComponent() call.


    End Sub

    ''' <summary>
    ''' Code-side constructor. Most options are written straight into the backing fields, which
    ''' skips the property setters and so skips PropertyChanged and FillValueList. AllowNew, Filter
    ''' and Sort go through the inherited BindingSource properties. Unlike the field default,
    ''' FindPositionAfterFill defaults to False here.
    ''' </summary>
    Public Sub New(ByVal conn As SqlConnection, Optional ByVal fillmethod As FillMethod = Global.FenlaRia.FillMethod.TableOrView, Optional ByVal fillstring As String = "", Optional ByVal AllowDelete As Boolean = True, Optional ByVal useSafeDelete As Boolean = False, Optional ByVal AllowNew As Boolean = True, Optional ByVal AlwaysUpdateAllColumns As Boolean = False, Optional ByVal FillAfterUpdate As Boolean = False, Optional ByVal Filter As String = "", Optional ByVal FindPositionAfterFill As Boolean = False, Optional ByVal KeepColumns As Boolean = False, Optional ByVal Sort As String = "", Optional ByVal UpdateTables As List(Of TableNameObject) = Nothing, Optional ByVal ColumnUpdateBlacklistDefaults() As ColumnNameObject = Nothing)
        MyBase.New()

        _connection = conn
        _fillMethod = fillmethod
        _fillString = fillstring
        _AllowDelete = AllowDelete
        _useSafeDelete = useSafeDelete
        Me.AllowNew = AllowNew
        _alwaysUpdateAllColumns = AlwaysUpdateAllColumns
        _fillAfterUpdate = FillAfterUpdate
        Me.Filter = Filter
        _FindPositionAfterFill = FindPositionAfterFill
        _keep_Columns = KeepColumns
        Me.Sort = Sort
        ' A Nothing argument keeps the empty list created by the field initializer, so
        ' UpdateTables is not Nothing after construction.
        If UpdateTables IsNot Nothing Then _UpdateTables = UpdateTables
        If ColumnUpdateBlacklistDefaults IsNot Nothing Then _ColumnUpdateBlacklistDefaults = ColumnUpdateBlacklistDefaults

    End Sub

    ''' <summary>
    ''' Exception type that InsertRow rethrows instead of turning it into a message, so it ends the
    ''' whole UpdateRows run through that method's Catch.
    ''' </summary>
    Public Class StringTooLongException
        Inherits Exception
        Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Private _connection As SqlConnection
    ''' <summary>
    ''' Only cleared in Dispose.
    ''' </summary>
    Private _commandCollection() As SqlCommand
    Private _fillAfterUpdate As Boolean = False
    Private _fillMethod As FillMethod = FillMethod.TableOrView
    Private _fillString As String
    Private _alwaysUpdateAllColumns As Boolean = False
    ''' <summary>
    ''' Clone of the parameters from the last FillTable call. ReFresh, FillAfterUpdate and the
    ''' follow-table refill in UpdateRows reuse it, and GetFillParams exposes it.
    ''' </summary>
    Private _last_Filter_Array() As Object
    ''' <summary>
    ''' When True and the local table already has columns, a statement fill selects only those local
    ''' columns that also exist in the database.
    ''' </summary>
    Private _keep_Columns As Boolean = False
    ''' <summary>
    ''' Attached to each command only while UseTransaction is True.
    ''' </summary>
    Private _transaction As SqlTransaction
    Private _useSafeDelete As Boolean = False
    ''' <summary>
    ''' Compressed, serialized clone of _DS. Every CompressDataset call disposes it and replaces it
    ''' with a new stream.
    ''' </summary>
    Private _DSStream As MemoryStream = New MemoryStream
    Private WithEvents _DS As DataSet = New DataSet
    Private _AllowDelete As Boolean = True
    ''' <summary>
    ''' Table whose row and column events are handled below. InitializeBindingSource points it at
    ''' the first table, and Fill re-points it after loading.
    ''' </summary>
    Private WithEvents _DT As DataTable
    ''' <summary>
    ''' Tables collection of the initial _DS. Adding, removing or clearing tables rebinds the
    ''' BindingSource through InitializeBindingSource.
    ''' </summary>
    Private WithEvents _DTC As DataTableCollection = _DS.Tables
    ''' <summary>
    ''' Built-in audit columns that are never written by INSERT or UPDATE. They are matched
    ''' case-insensitively because GetBlacklistColumns lowercases every name.
    ''' </summary>
    Private _ColumnUpdateBlacklistDefaults() As ColumnNameObject = New ColumnNameObject() {New ColumnNameObject("TS"), New ColumnNameObject("erstellt_am"), New ColumnNameObject("erstellt_von"), _
    New ColumnNameObject("geaendert_am"), New ColumnNameObject("geaendert_von")}
    ''' <summary>
    ''' Active blacklist, copied from the defaults when the field is initialized and edited through
    ''' ColumnUpdateBlacklist and ColumnUpdateBlacklistStream.
    ''' </summary>
    Private _ColumnUpdateBlacklist As List(Of ColumnNameObject) = New List(Of ColumnNameObject)(_ColumnUpdateBlacklistDefaults)
    ''' <summary>
    ''' Ordered list of tables written by UpdateRows. The first table provides the row identity, and
    ''' later tables get their identity values synchronized from a refill.
    ''' </summary>
    Private _UpdateTables As List(Of TableNameObject) = New List(Of TableNameObject)
    ''' <summary>
    ''' Collects error text during one update. UpdateRows' Finally shows it in a MessageBox and
    ''' clears it.
    ''' </summary>
    Private UpdateErrorContent As String = ""
    ''' <summary>
    ''' Consulted by TableNewRow. Each row is expected to carry a ColumnName and a
    ''' DefaultValueExpression that is evaluated with a SELECT.
    ''' </summary>
    Private _DT_DefaultValues As DataTable = New DataTable("DefaultValues")
    ''' <summary>
    ''' Lowercased table names registered by getTableDefaultValueExpressions, each held once.
    ''' </summary>
    Private _DVQueriedTableNames As ArrayList = New ArrayList
    ''' <summary>
    ''' Set by UpdateRows while it writes. FillTable called with CheckSem, and the DataSet branch of
    ''' Fill, skip while it is set.
    ''' </summary>
    Private _semFill As Boolean = False
    ''' <summary>
    ''' Set during Fill and UpdateRows. Update and UpdateRows return at once while it is True, so a
    ''' fill cannot start a write-back and writes do not nest.
    ''' </summary>
    Private _semUpdate As Boolean = False
    ''' <summary>
    ''' Identity values, as strings, of rows whose delete failed in the last UpdateRows run. Cleared
    ''' at the start of each run.
    ''' </summary>
    Public ErrorIDs As List(Of Object) = New List(Of Object)
    Private _FindPositionAfterFill As Boolean = True
    ''' <summary>
    ''' Re-entrancy guard for Fill: a nested Fill call returns immediately.
    ''' </summary>
    Private _IsFilling As Boolean = False
    Private _Fill_DataSet As Boolean = False
    ''' <summary>
    ''' Callback that Connection uses to obtain a connection when none is stored or the stored one
    ''' is busy.
    ''' </summary>
    Public D_GetFormConnection As TD_GetFormConnection_Delegate = Nothing

    ''' <summary>
    ''' Fires for table adds, removes and clears. For example, DecompressDataset's Tables.Clear and
    ''' the later Merge both rebind through this handler.
    ''' </summary>
    Private Sub _DTC_CollectionChanged(sender As Object, e As System.ComponentModel.CollectionChangeEventArgs) Handles _DTC.CollectionChanged
        InitializeBindingSource()
    End Sub

    ''' <summary>
    ''' Second half of the delete cancellation. A row that RowDeleting tagged with "DDRollBack" gets
    ''' its error cleared and RejectChanges restores it, so RowAfterDelete is raised only for
    ''' deletes that really happened. Exceptions from subscribers are swallowed.
    ''' </summary>
    Private Sub _DT_RowDeleted(sender As Object, e As System.Data.DataRowChangeEventArgs) Handles _DT.RowDeleted
        Dim IsRollback As Boolean
        Dim Args As RowAfterEventArgs
        Try
            If e.Row.HasErrors Then
                If cls_MKTypeConverter.NZ(e.Row.RowError, "") = "DDRollBack" Then
                    e.Row.RowError = ""
                    e.Row.RejectChanges()
                    IsRollback = True
                End If
            End If
            If Not IsRollback Then
                Args = New RowAfterEventArgs(e.Row)
                RaiseEvent RowAfterDelete(Me, Args)
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' A delete cannot be stopped from inside RowDeleting, so a cancelled delete is only tagged
    ''' with a row error here. RowDeleted undoes it once the row is marked deleted.
    ''' </summary>
    Private Sub _DT_RowDeleting(sender As Object, e As System.Data.DataRowChangeEventArgs) Handles _DT.RowDeleting
        Dim Args As RowBeforeEventArgs
        Try
            Args = New RowBeforeEventArgs(e.Row)
            RaiseEvent RowBeforeDelete(Me, Args)
            If Args.Cancel Then
                e.Row.RowError = "DDRollBack"
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Raises ColumnAfterUpdate only when the Current-version value differs from the proposed one
    ''' by Equals. Rows without a Current version compare against DBNull. Equals is type-sensitive,
    ''' so a boxed Integer 5 and a Long 5 count as different.
    ''' </summary>
    Private Sub _DT_ColumnChanged(sender As Object, e As System.Data.DataColumnChangeEventArgs) Handles _DT.ColumnChanged
        Dim OldValue As Object
        Dim Args As ColumnAfterUpdateEventArgs

        Try
            If e.Row.HasVersion(DataRowVersion.Current) Then
                OldValue = e.Row(e.Column, DataRowVersion.Current)
            Else
                OldValue = DBNull.Value
            End If
            If Not OldValue.Equals(e.ProposedValue) Then
                Args = New ColumnAfterUpdateEventArgs(e.Column, OldValue, e.ProposedValue, e.Row)
                RaiseEvent ColumnAfterUpdate(Me, Args)
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Cancelling does not abort the assignment. The proposed value is replaced with the old value,
    ''' so the column is written back unchanged.
    ''' </summary>
    Private Sub _DT_ColumnChanging(sender As Object, e As System.Data.DataColumnChangeEventArgs) Handles _DT.ColumnChanging
        Dim OldValue As Object
        Dim Args As ColumnBeforeUpdateEventArgs
        Try
            If e.Row.HasVersion(DataRowVersion.Current) Then
                OldValue = e.Row(e.Column, DataRowVersion.Current)
            Else
                OldValue = DBNull.Value
            End If
            Args = New ColumnBeforeUpdateEventArgs(e.Column, OldValue, e.ProposedValue, e.Row)
            RaiseEvent ColumnBeforeUpdate(Me, Args)
            If Args.Cancel Then
                e.ProposedValue = OldValue
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Runs after the row change is already applied, only for Add and Change. On cancel, EndEdit
    ''' closes any open edit, then RejectChanges restores original values of a modified row or
    ''' removes an added row from the table.
    ''' </summary>
    Private Sub _DT_RowChanged(sender As Object, e As System.Data.DataRowChangeEventArgs) Handles _DT.RowChanged
        Dim ArgsBefore As RowBeforeEventArgs
        Dim Args As RowAfterEventArgs
        Try
            If (e.Action = DataRowAction.Add) OrElse (e.Action = DataRowAction.Change) Then
                ArgsBefore = New RowBeforeEventArgs(e.Row)
                RaiseEvent RowBeforeUpdate(Me, ArgsBefore)
                If ArgsBefore.Cancel Then
                    e.Row.EndEdit()
                    e.Row.RejectChanges()
                Else
                    Args = New RowAfterEventArgs(e.Row)
                    RaiseEvent RowAfterUpdate(Me, Args)
                End If
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Fills default values for a new row from SQL expressions. Value-list tables are skipped.
    ''' Columns that already have a DataColumn default are left alone. For the others a matching
    ''' entry in _DT_DefaultValues is evaluated as "SELECT " &amp; expression on the current
    ''' connection, inside the transaction when UseTransaction is True. A failing expression leaves
    ''' that column as it was.
    ''' </summary>
    Private Sub _DT_TableNewRow(sender As Object, e As System.Data.DataTableNewRowEventArgs) Handles _DT.TableNewRow
        Dim dr As DataRow()
        Try
            If _fillMethod = Global.FenlaRia.FillMethod.ValueList Then
                Exit Sub
            End If
            getTableDefaultValueExpressions()
            For Each dc As DataColumn In e.Row.Table.Columns
                If cls_MKTypeConverter.isNULL(dc.DefaultValue) OrElse dc.DefaultValue Is Nothing Then
                    dr = Nothing
                    ' The Select only runs when the defaults table itself has a column with this
                    ' data column's name; otherwise dr stays Nothing and the column is skipped.
                    If cls_MKSQLDataAccess.HasColumn(_DT_DefaultValues, dc.ColumnName) Then dr = _DT_DefaultValues.Select("ColumnName = '" & dc.ColumnName & "'")
                    If Not dr Is Nothing AndAlso dr.Length > 0 Then
                        Try
                            e.Row.Item(dc.ColumnName) = cls_MKSQLDataAccess.getScalarValue(Connection, 0, "SELECT " & dr(0)("DefaultValueExpression"), IIf(UseTransaction, _transaction, Nothing))
                        Catch ex As Exception

                        End Try
                    End If
                End If
            Next dc
        Catch ex As Exception

        End Try
    End Sub

    Public Event PropertyChanged As PropertyChangedEventHandler Implements INotifyPropertyChanged.PropertyChanged
    Public Event ColumnBeforeUpdate(sender As Object, e As ColumnBeforeUpdateEventArgs)
    Public Event ColumnAfterUpdate(sender As Object, e As ColumnAfterUpdateEventArgs)
    Public Event RowBeforeUpdate(sender As Object, e As RowBeforeEventArgs)
    Public Event RowAfterUpdate(sender As Object, e As RowAfterEventArgs)
    Public Event RowBeforeDelete(sender As Object, e As RowBeforeEventArgs)
    Public Event RowAfterDelete(sender As Object, e As RowAfterEventArgs)
    ''' <summary>
    ''' BeforeFill, BeforeFillWithList and BeforeUpdate share BeforeFillEventArgs. Setting Cancel
    ''' stops the operation before it changes any state.
    ''' </summary>
    Public Event BeforeFill(sender As Object, e As BeforeFillEventArgs)
    Public Event AfterFill(sender As Object, e As EventArgs)
    Public Event BeforeFillWithList(sender As Object, e As BeforeFillEventArgs)
    Public Event AfterFillWithList(sender As Object, e As EventArgs)
    Public Event BeforeUpdate(sender As Object, e As BeforeFillEventArgs)
    Public Event AfterUpdate(sender As Object, e As EventArgs)
    ''' <summary>
    ''' Raised by both single-table fill paths. Cancelling keeps the existing rows and the fill
    ''' loads on top of them. After_ClearDataTable is raised in either case.
    ''' </summary>
    Public Event Before_ClearDataTable(sender As Object, e As BeforeClearDataTableEventArgs)
    Public Event After_ClearDataTable(sender As Object, e As AfterClearDataTableEventArgs)

    ''' <summary>
    ''' Raises PropertyChanged only outside a BeginInit/EndInit block, so property values applied
    ''' while the designer code initializes the component raise no notifications.
    ''' </summary>
    Private Sub NotifyProptertyChanged(PropertyName As String)
        If CType(Me, ISupportInitializeNotification).IsInitialized Then
            RaiseEvent PropertyChanged(Me, New PropertyChangedEventArgs(PropertyName))
        End If
    End Sub

    ''' <summary>
    ''' Serializes a clone of _DS with BinaryFormatter and compresses it into a new _DSStream. Clone
    ''' copies tables, columns and constraints but no rows, so the stream holds the schema only. The
    ''' stream returned earlier is disposed by the next call, so callers should not keep it. Without
    ''' a DataSet or on any error an empty stream is returned.
    ''' </summary>
    Private Function CompressDataset() As MemoryStream
        Dim df As BinaryFormatter = New BinaryFormatter

        Try
            If _DSStream IsNot Nothing Then _DSStream.Dispose()

            If _DS IsNot Nothing Then
                Using ms As MemoryStream = New MemoryStream()
                    Using DS As DataSet = _DS.Clone
                        df.Serialize(ms, DS)
                        ' The previous stream was disposed and can no longer be written, so a new
                        ' one receives the compressed data.
                        If _DSStream IsNot Nothing Then _DSStream = New MemoryStream
                        cls_MKFileSupport.CompressStream(ms, _DSStream, True)
                    End Using
                End Using
            Else
                _DSStream = New MemoryStream
            End If
            Return _DSStream
        Catch
            _DSStream = New MemoryStream
            Return _DSStream
        End Try
    End Function

    ''' <summary>
    ''' Restores a schema saved by CompressDataset. _DS is emptied in place rather than replaced, so
    ''' the handlers wired to its Tables collection stay attached. The stream is rewound first
    ''' because it may have been written up to its end. A Nothing or empty stream leaves the DataSet
    ''' without tables, and errors are ignored.
    ''' </summary>
    Private Sub DecompressDataset(MStream As MemoryStream)
        Dim df As BinaryFormatter = New BinaryFormatter
        Try
            If _DS IsNot Nothing Then
                _DS.Clear()
                _DS.Tables.Clear()
            End If
            If MStream IsNot Nothing AndAlso MStream.Length > 0 Then
                Using msOutput As MemoryStream = New MemoryStream()
                    MStream.Position = 0
                    cls_MKFileSupport.DecompressStream(MStream, msOutput, True)
                    msOutput.Position = 0
                    Using DS As DataSet = CType(df.Deserialize(msOutput), DataSet)
                        _DS.Merge(DS)
                    End Using
                End Using
            End If
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' DataMember is cleared before DataSource is set, so the BindingSource never resolves the old
    ''' member against the new source. It then binds to the first table and moves _DT, with its
    ''' event handlers, to that table. Without tables the source is the bare DataSet.
    ''' </summary>
    Private Sub InitializeBindingSource()
        Try
            MyBase.DataMember = ""
            MyBase.DataSource = _DS
            If _DS.Tables.Count > 0 Then
                MyBase.DataMember = _DS.Tables(0).TableName
                _DT = _DS.Tables(0)
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Element-wise comparison using late-bound &lt;&gt;. Two Nothing arrays are equal, and one
    ''' Nothing or a length mismatch is unequal. For example {1, 2} and {1, 3} differ at index 1 and
    ''' return False.
    ''' </summary>
    Private Function CompareArrays(ByRef a1 As Array, ByRef a2 As Array) As Boolean
        If a1 Is Nothing AndAlso a2 Is Nothing Then
            Return True
        ElseIf a1 Is Nothing OrElse a2 Is Nothing Then
            Return False
        ElseIf a1.Length <> a2.Length Then
            Return False
        Else
            For i As Integer = 0 To a1.Length - 1
                If a1(i) <> a2(i) Then
                    Return False
                End If
            Next
            Return True
        End If
    End Function

    ''' <summary>
    ''' Makes sure a working table exists and returns it. For ValueList it creates "Table1" if
    ''' needed and always returns the first table. Otherwise a missing table is created as "Table"
    ''' when Fill_DataSet is set, else under the FillString name. Each creation refreshes the
    ''' serialized schema and rebinds. After that the table named FillString is preferred, with the
    ''' first table as fallback.
    ''' </summary>
    Private Function GetDataTableFromDS() As DataTable
        Try
            If _DS Is Nothing Then _DS = New DataSet

            If FillMethod = FillMethod.ValueList Then
                If _DS.Tables.Count = 0 Then
                    _DS.Tables.Add("Table1")
                    CompressDataset()
                    InitializeBindingSource()
                End If
                Return _DS.Tables(0)
            End If

            If _DS.Tables.Count = 0 Then
                ' "Table" matches the name SqlDataAdapter gives the first result set, so a DataSet
                ' fill loads into this same table.
                _DS.Tables.Add(IIf(Fill_DataSet, "Table", FillString))
                CompressDataset()
                InitializeBindingSource()
            End If


            ' The Tables indexer returns Nothing for an unknown name, which makes the first table
            ' the fallback.
            If _DS.Tables(FillString) IsNot Nothing Then
                Return _DS.Tables(FillString)
            ElseIf _DS.Tables.Count > 0 Then
                Return _DS.Tables(0)
            Else
                Return Nothing
            End If
        Catch
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Close errors are swallowed, including a Nothing connection.
    ''' </summary>
    Public Shared Sub CloseConnection(ByRef conn As SqlConnection)
        Try
            conn.Close()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CloseConnection()
        CloseConnection(Me.Connection)
    End Sub

    ''' <summary>
    ''' Returns True only when this call found the connection Closed or Broken, which makes the
    ''' caller responsible for closing it again. Callers follow the pattern WasClosed =
    ''' OpenConnection(...), work, then If WasClosed Then CloseConnection. That way a connection
    ''' someone else opened stays open. If Open throws, the result is still True.
    ''' </summary>
    Public Shared Function OpenConnection(ByRef conn As SqlConnection) As Boolean
        '#######################################################################################
        'Parameter: Connection
        '#######################################################################################
        'Return:    Boolean, ob die Connection geöffnet werden musste
        '#######################################################################################
        'Descr.:    Öffnet die Connection, wenn versucht wird eine geschlossene zu öffnen und gibt
        '           bescheid, ob die Connection geöffnet werden musste
        '#######################################################################################
        Dim WasClosed As Boolean
        ' Nothing, Open, Connecting, Executing and Fetching connections skip this block and the
        ' function returns the default False.
        If Not conn Is Nothing AndAlso (conn.State = ConnectionState.Closed Or conn.State = ConnectionState.Broken) Then
            WasClosed = False
            Try
                If conn.State <> ConnectionState.Open Then
                    If conn.State = ConnectionState.Closed Or conn.State = ConnectionState.Broken Then
                        WasClosed = True
                        'Connection ist geschlossen, öffnen
                    End If
                    Do While conn.State = ConnectionState.Fetching Or conn.State = ConnectionState.Executing
                        Threading.Thread.Sleep(100)
                    Loop
                    If conn.State = ConnectionState.Broken Or conn.State = ConnectionState.Closed Then
                        Try
                            conn.Open()
                        Catch ex As Exception
                            Return WasClosed
                        End Try
                    End If
                End If
            Catch ex As Exception

            End Try
            Return WasClosed
        End If
    End Function

    Private Function OpenConnection() As Boolean
        Return OpenConnection(Me.Connection)
    End Function

    ''' <summary>
    ''' Checks that the table or view can be queried by running "SELECT TOP 0 * FROM" it. Returns
    ''' Nothing on success, otherwise the exception message, and callers treat any non-Nothing
    ''' result as failure. CommandTimeout 0 lets the command wait without limit.
    ''' </summary>
    Private Function TestSelectConnection(ByVal TableName As String) As String
        Dim sError As String = Nothing
        Dim WasClosed As Boolean
        Try
            Dim cmd As SqlCommand = New SqlCommand
            cmd.CommandTimeout = 0
            If UseTransaction AndAlso Transaction IsNot Nothing Then
                cmd.Transaction = Transaction
            End If
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "SELECT TOP 0 * FROM " & TableName
            cmd.Connection = Connection
            WasClosed = OpenConnection()
            cmd.ExecuteNonQuery()
            If WasClosed Then CloseConnection()
        Catch ex As Exception
            sError = ex.Message
            If WasClosed Then CloseConnection()
        End Try

        Return sError
    End Function

    ''' <summary>
    ''' Builds the column list for the fill SELECT. The result is "*" unless Keep_Columns is set and
    ''' the local table already has columns. In that case it lists local columns that also exist in
    ''' the database, compared in lowercase, in local column order. For example, local ID, Name,
    ''' Calc against database columns id and name gives "ID, Name".
    ''' </summary>
    Private Function GetSelectColumnList() As String
        Dim sSelectColumnList As String = ""
        Try
            Dim bDelimiter As Boolean = True
            Dim DTTemp As DataTable = GetDataTableFromDS()
            Dim DBColumnNames As HashSet(Of String) = GetDBColumnNames(FillString)
            If Not _keep_Columns OrElse DTTemp.Columns.Count < 1 Then
                sSelectColumnList = "*"
            Else
                For i As Integer = 0 To DTTemp.Columns.Count - 1
                    If DBColumnNames.Contains(DTTemp.Columns(i).ColumnName.ToLower) Then
                        sSelectColumnList = sSelectColumnList & IIf(bDelimiter, "", ", ") & DTTemp.Columns(i).ColumnName
                        bDelimiter = False
                    End If
                Next
            End If
        Catch ex As Exception

        End Try
        Return sSelectColumnList
    End Function

    ''' <summary>
    ''' Loads the table from a SELECT on FillString. The table is cleared first unless the clear
    ''' event is cancelled, and nothing is loaded if the table cannot be queried. Errors are
    ''' swallowed.
    ''' </summary>
    Private Sub FillViaStatement(ByRef DT As DataTable, ByVal ParamArray FilterParams() As Object)
        Try
            If DT Is Nothing Then DT = GetDataTableFromDS()

            Dim args As BeforeClearDataTableEventArgs = New BeforeClearDataTableEventArgs
            args.Cancel = False

            RaiseEvent Before_ClearDataTable(Me, args)
            If Not args.Cancel Then
                DT.Clear()
            End If
            RaiseEvent After_ClearDataTable(Me, New AfterClearDataTableEventArgs)

            '#######################################################################################
            'Connection und Statement testen

            Dim wasClosed As Boolean = OpenConnection()
            ' The check runs before the command is built. An unreachable table ends the fill with
            ' the table already cleared.
            Dim SelectConnectionError As String = TestSelectConnection(FillString)
            If wasClosed Then CloseConnection()
            If SelectConnectionError IsNot Nothing Then Exit Sub

            '#######################################################################################
            Dim sSql As String = ""
            Dim cmd As SqlCommand = New SqlCommand(sSql, Connection)
            cmd.CommandType = CommandType.Text
            If UseTransaction AndAlso Transaction IsNot Nothing Then cmd.Transaction = Transaction
            Dim sSelectColumns As String = GetSelectColumnList()
            Dim sWhereList As String = ""
            Dim sIdentityColumn As String = GetDBIdentityColumnName(FillString)
            ' Only the first filter parameter is used, and only as a match on the identity column.
            ' For example Fill(42) on a table whose identity is ID adds "ID = " plus the converted
            ' 42. Without an identity column all rows load.
            If FilterParams.Length > 0 AndAlso sIdentityColumn.Length > 0 Then
                sWhereList = sIdentityColumn & " = " & cls_MKTypeConverter.getSQLParameter(FilterParams(0))
            End If
            ' Brackets and "dbo." are stripped and the name is rewrapped, so "dbo.[Orders]",
            ' "[Orders]" and "Orders" all become [dbo].[Orders]. The object is always looked up in
            ' the dbo schema.
            sSql = sSql & "SELECT " & sSelectColumns & " FROM [dbo].[" & FillString.Replace("[", "").Replace("]", "").Replace("dbo.", "") & "]"
            If sWhereList.Length > 0 Then sSql = sSql & " WHERE " & sWhereList
            cmd.CommandText = sSql
            cmd.CommandTimeout = 0

            Dim da As SqlDataAdapter = New SqlDataAdapter(cmd)
            ' SqlDataAdapter.Fill opens a closed connection itself and closes it afterwards.
            da.Fill(DT)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads the table from the stored procedure named by FillString. DeriveParameters asks the
    ''' server for the parameter list and needs an open connection, hence the open/close around it.
    ''' Parameter 0 is the return value, so filter parameter k goes to procedure parameter k+1.
    ''' Procedure parameters without a matching filter value get Nothing.
    ''' </summary>
    Private Sub FillViaStoredProcedure(ByRef DT As DataTable, ByVal ParamArray FilterParams() As Object)
        Dim cmd As SqlCommand
        Try
            If DT Is Nothing Then DT = GetDataTableFromDS()

            Dim args As BeforeClearDataTableEventArgs = New BeforeClearDataTableEventArgs
            args.Cancel = False

            RaiseEvent Before_ClearDataTable(Me, args)
            If Not args.Cancel Then
                DT.Clear()
            End If
            RaiseEvent After_ClearDataTable(Me, New AfterClearDataTableEventArgs)
            cmd = New SqlCommand(FillString, Connection)
            cmd.CommandType = CommandType.StoredProcedure
            If UseTransaction AndAlso Transaction IsNot Nothing Then cmd.Transaction = Transaction
            Dim WasClosed As Boolean = OpenConnection()
            SqlCommandBuilder.DeriveParameters(cmd)
            If WasClosed Then CloseConnection()
            ' Example: a procedure with @a and @b called as Fill(5) gets @a = 5 and @b = Nothing.
            ' Every parameter is forced to Input, so derived output parameters are not read back.
            For i As Integer = 1 To cmd.Parameters.Count - 1
                ' A cls_FillReturn object is never sent to the procedure. Its slot gets Nothing,
                ' and after the fill it receives the return value.
                If FilterParams.Length > i - 1 AndAlso Not TypeOf FilterParams(i - 1) Is cls_FillReturn Then
                    ' Non-null values for bit parameters are converted with CBool, so 1 or "True"
                    ' arrive as True. Nothing and DBNull pass through unchanged.
                    If cmd.Parameters(i).SqlDbType = SqlDbType.Bit Then
                        If FilterParams(i - 1) IsNot Nothing AndAlso FilterParams(i - 1) IsNot DBNull.Value Then
                            cmd.Parameters(i).Value = CBool(FilterParams(i - 1))
                        Else
                            cmd.Parameters(i).Value = FilterParams(i - 1)
                        End If
                    Else
                        cmd.Parameters(i).Value = FilterParams(i - 1)
                    End If
                Else
                    cmd.Parameters(i).Value = Nothing
                End If
                cmd.Parameters(i).Direction = ParameterDirection.Input
            Next
            cmd.CommandTimeout = 0
            Dim SqlDA As SqlDataAdapter = New SqlDataAdapter(cmd)
            ' OverwriteChanges replaces both current and original values of rows that match by
            ' primary key, discarding local edits to them.
            SqlDA.FillLoadOption = LoadOption.OverwriteChanges
            SqlDA.Fill(DT)
            SqlDA.Dispose()
            ' Only the last filter parameter is checked for a cls_FillReturn, so Fill(5, ret)
            ' passes 5 and stores the procedure's return value in ret.ObjValue.
            If FilterParams.Length > 0 AndAlso TypeOf FilterParams(FilterParams.Length - 1) Is cls_FillReturn Then
                Dim FillReturnObject As cls_FillReturn = CType(FilterParams(FilterParams.Length - 1), cls_FillReturn)
                If cmd.Parameters(0).Direction = ParameterDirection.ReturnValue Then
                    FillReturnObject.ObjValue = cmd.Parameters(0).Value
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fills the whole DataSet from the procedure, so several result sets go to Table, Table1 and
    ''' so on. Constraints are off during the load so tables can be filled in any order. Re-enabling
    ''' them in Finally checks the loaded data. Parameters map as in FillViaStoredProcedure but
    ''' without the bit conversion.
    ''' </summary>
    Private Sub FillDataSetViaStoredProcedure(ByRef DS As DataSet, ByVal ParamArray FilterParams() As Object)
        Dim cmd As SqlCommand
        Dim WasClosed As Boolean
        Try
            DS.EnforceConstraints = False
            For Each DT As DataTable In DS.Tables
                DT.Clear()
            Next
            ' Ensures at least the "Table" table exists, since this path runs with Fill_DataSet
            ' set.
            If DS.Tables.Count = 0 Then GetDataTableFromDS()
            cmd = New SqlCommand(FillString, Connection)
            cmd.CommandType = CommandType.StoredProcedure
            If UseTransaction AndAlso Transaction IsNot Nothing Then cmd.Transaction = Transaction
            WasClosed = OpenConnection()
            SqlCommandBuilder.DeriveParameters(cmd)
            If WasClosed Then CloseConnection()
            For i As Integer = 1 To cmd.Parameters.Count - 1
                If FilterParams.Length > i - 1 AndAlso Not TypeOf FilterParams(i - 1) Is cls_FillReturn Then
                    cmd.Parameters(i).Value = FilterParams(i - 1)
                Else
                    cmd.Parameters(i).Value = Nothing
                End If
                cmd.Parameters(i).Direction = ParameterDirection.Input
            Next
            cmd.CommandTimeout = 0
            Dim SqlDA As SqlDataAdapter = New SqlDataAdapter(cmd)
            SqlDA.FillLoadOption = LoadOption.OverwriteChanges
            SqlDA.Fill(DS)
            SqlDA.Dispose()
            If FilterParams.Length > 0 AndAlso TypeOf FilterParams(FilterParams.Length - 1) Is cls_FillReturn Then
                Dim FillReturnObject As cls_FillReturn = CType(FilterParams(FilterParams.Length - 1), cls_FillReturn)
                If cmd.Parameters(0).Direction = ParameterDirection.ReturnValue Then
                    FillReturnObject.ObjValue = cmd.Parameters(0).Value
                End If
            End If
        Catch ex As Exception
            ' On success the connection was already closed after DeriveParameters, so only the
            ' error path needs this.
            If WasClosed Then CloseConnection()
        Finally
            DS.EnforceConstraints = True
        End Try
    End Sub

    ''' <summary>
    ''' Stores names in lowercase, which lets every column-name set in this class be compared
    ''' case-insensitively by lowercasing the lookup key.
    ''' </summary>
    Private Sub AddColumnNameToHashSet(ByRef htTable As HashSet(Of String), ByVal sColumnName As String)
        Try
            If Not htTable.Contains(sColumnName.ToLower) Then htTable.Add(sColumnName.ToLower)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reads the schema of an empty SELECT and collects the lowercased names of columns flagged
    ''' IsIdentity or IsAutoIncrement. The reader is closed before the connection, and the
    ''' connection is closed only if this call opened it.
    ''' </summary>
    Private Function GetDBIdentityColumns(ByVal TableName As String) As HashSet(Of String)
        Dim result As HashSet(Of String) = New HashSet(Of String)
        Dim QS As String = "SELECT TOP 0 *  FROM [dbo].[" & TableName.Replace("[", "").Replace("]", "").Replace("dbo.", "") & "]"
        Dim cmd As SqlCommand = New SqlCommand(QS, Connection)
        cmd.CommandTimeout = 0
        If UseTransaction AndAlso Transaction IsNot Nothing Then cmd.Transaction = Transaction
        Dim WasClosed As Boolean = OpenConnection()
        Using dr As SqlDataReader = cmd.ExecuteReader()
            Using dt As DataTable = dr.GetSchemaTable()
                dr.Close()
                If WasClosed Then CloseConnection()
                For Each iRow As DataRow In dt.Rows
                    If iRow("IsIdentity") Or iRow("IsAutoIncrement") Then
                        AddColumnNameToHashSet(result, iRow("ColumnName"))
                    End If
                Next
                Return result
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Same schema query as GetDBIdentityColumns, but returns the first identity or auto-increment
    ''' column in database order, in its original casing, or "" when there is none.
    ''' </summary>
    Private Function GetDBIdentityColumnName(ByVal TableName As String) As String
        Dim QS As String = "SELECT TOP 0 *  FROM [dbo].[" & TableName.Replace("[", "").Replace("]", "").Replace("dbo.", "") & "]"
        Dim cmd As SqlCommand = New SqlCommand(QS, Connection)
        cmd.CommandTimeout = 0
        If UseTransaction AndAlso Transaction IsNot Nothing Then cmd.Transaction = Transaction
        Dim WasClosed As Boolean = OpenConnection()
        Using dr As SqlDataReader = cmd.ExecuteReader()
            Using dt As DataTable = dr.GetSchemaTable()
                dr.Close()
                If WasClosed Then CloseConnection()
                For Each iRow As DataRow In dt.Rows
                    If iRow("IsIdentity") Or iRow("IsAutoIncrement") Then
                        Return iRow("ColumnName")
                    End If
                Next
                Return ""
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Builds the bracketed INSERT column list in local column order. Blacklisted columns are
    ''' skipped, and so are columns missing from the database set, and Nothing for a set disables
    ''' that filter. For example columns ID, Name, TS with blacklist {id, ts} give "[Name]".
    ''' GetInsertColumnValues walks the columns with the same filters, so both lists line up.
    ''' </summary>
    Shared Function GetInsertColumnNames(ByRef htBlackList As HashSet(Of String), ByRef htColumnNames As HashSet(Of String), ByRef dt As DataTable) As String
        GetInsertColumnNames = ""
        Dim bDelimiter As Boolean = True
        For dti As Integer = 0 To dt.Columns.Count - 1
            If htBlackList Is Nothing OrElse Not htBlackList.Contains(dt.Columns(dti).ColumnName.ToLower) Then
                If htColumnNames Is Nothing OrElse htColumnNames.Contains(dt.Columns(dti).ColumnName.ToLower) Then
                    If Not bDelimiter Then GetInsertColumnNames += ", " Else bDelimiter = False
                    GetInsertColumnNames += "[" & dt.Columns(dti).ColumnName & "]"
                End If
            End If
        Next
    End Function

    Shared Function GetInsertColumnValues(ByRef cmd As SqlCommand, ByVal row As DataRow, ByRef htBlacklist As HashSet(Of String), ByRef htColumnNames As HashSet(Of String), Optional ByVal TableName As String = "", Optional ByRef ErrorContent As String = "") As Object
        GetInsertColumnValues = ""
        Dim bDelimiter As Boolean = True
        Dim lCharsAllowed As Integer
        For dti As Integer = 0 To row.ItemArray.Length - 1
            If htBlacklist Is Nothing OrElse Not htBlacklist.Contains(row.Table.Columns(dti).ColumnName.ToLower) Then
                If htColumnNames Is Nothing OrElse htColumnNames.Contains(row.Table.Columns(dti).ColumnName.ToLower) Then
                    If Not bDelimiter Then GetInsertColumnValues += ", " Else bDelimiter = False
                    If row.ItemArray(dti) Is DBNull.Value Then
                        GetInsertColumnValues += "NULL"
                    Else
                        GetInsertColumnValues += "@" & row.Table.Columns(dti).ColumnName
                        If row.Table.Columns(dti).DataType Is GetType(String) AndAlso TableName.Length > 0 Then
                            '#########################################################
                            'Maximale Zeichenzahl ermitteln
                            If OpenConnection(cmd.Connection) Then CloseConnection(cmd.Connection)
                            If lCharsAllowed > 0 AndAlso lCharsAllowed < cls_MKTypeConverter.NZ(row.ItemArray(dti), "").Length Then
                                cmd.Parameters.AddWithValue("@" & row.Table.Columns(dti).ColumnName, Left(row.ItemArray(dti), lCharsAllowed))
                                ErrorContent &= vbNewLine & "Eingabe zu lang (max. " & lCharsAllowed & " Zeichen),  Daten wurden abgeschnitten: " & vbNewLine & "'" & row.ItemArray(dti) & "'" & vbNewLine
                            Else
                                cmd.Parameters.AddWithValue("@" & row.Table.Columns(dti).ColumnName, row.ItemArray(dti))
                            End If
                            '#########################################################
                        Else
                            cmd.Parameters.AddWithValue("@" & row.Table.Columns(dti).ColumnName, row.ItemArray(dti))
                        End If
                    End If
                End If
            End If
        Next
    End Function

    Private Function GetSqlCommandListUpdatePairs(ByRef cmd As SqlCommand, ByRef row As DataRow, ByRef htBlacklist As HashSet(Of String), ByRef htColumnNames As HashSet(Of String), UpdateAddedRow As Boolean, Optional ByVal TableName As String = "", Optional ByRef ErrorContent As String = "") As String 'UpdateAddedRow as Check Row State == Added
        Dim bInclude As Boolean
        GetSqlCommandListUpdatePairs = ""
        Dim bDelimiter As Boolean = True
        For dti As Integer = 0 To row.ItemArray.Length - 1
            If htBlacklist Is Nothing OrElse Not htBlacklist.Contains(row.Table.Columns(dti).ColumnName.ToLower) Then
                If htColumnNames Is Nothing OrElse htColumnNames.Contains(row.Table.Columns(dti).ColumnName.ToLower) Then
                    bInclude = AlwaysUpdateAllColumns
                    If Not bInclude AndAlso UpdateAddedRow Then
                        'Neuer Datensatz, zu editierende Spalten sehen,
                        bInclude = Not cls_MKTypeConverter.isNULL(row.Item(dti, DataRowVersion.Current))
                    ElseIf Not bInclude Then
                        'Datensatz wurde geändert, neu nur zu ändernde Spalten addieren
                        If cls_MKTypeConverter.isNULL(row.Item(dti, DataRowVersion.Current)) AndAlso cls_MKTypeConverter.isNULL(row.Item(dti, DataRowVersion.Original)) Then
                            ' Both versions null means the column did not change, so it is skipped
                            ' without a comparison.
                            Continue For
                        End If
                        ' Handles a change to or from NULL before the value comparison below,
                        ' which would otherwise have to compare against DBNull. For example
                        ' Original "x" and Current DBNull produces "[Note] = NULL".
                        If Not bInclude AndAlso ((Not cls_MKTypeConverter.isNULL(row.Item(dti, DataRowVersion.Current)) And cls_MKTypeConverter.isNULL(row.Item(dti, DataRowVersion.Original))) _
                        Or (cls_MKTypeConverter.isNULL(row.Item(dti, DataRowVersion.Current)) And Not cls_MKTypeConverter.isNULL(row.Item(dti, DataRowVersion.Original)))) Then
                            bInclude = True
                        End If
                        ' Array values such as binary columns cannot be compared with <>, so
                        ' CompareArrays checks them element by element.
                        If TypeOf row(dti) Is Array Then
                            If Not bInclude AndAlso Not CompareArrays(row.Item(dti, DataRowVersion.Current), row.Item(dti, DataRowVersion.Original)) Then
                                bInclude = True
                            End If
                        ElseIf Not bInclude AndAlso row.Item(dti, DataRowVersion.Current) <> row.Item(dti, DataRowVersion.Original) Then
                            bInclude = True
                        End If
                    End If
                    If bInclude Then
                        If Not bDelimiter Then GetSqlCommandListUpdatePairs += ", " Else bDelimiter = False
                        If row.ItemArray(dti) Is DBNull.Value Then
                            GetSqlCommandListUpdatePairs += "[" & row.Table.Columns(dti).ColumnName & "] = NULL"
                        Else
                            GetSqlCommandListUpdatePairs += "[" & row.Table.Columns(dti).ColumnName & "] = @" & row.Table.Columns(dti).ColumnName

                            If row.Table.Columns(dti).DataType Is GetType(String) Then
                                '#########################################################
                                'Maximale Zeichenzahl ermitteln
                                Dim lCharsAllowed As Integer
                                If OpenConnection(cmd.Connection) Then CloseConnection(cmd.Connection)
                                If lCharsAllowed > 0 AndAlso lCharsAllowed < cls_MKTypeConverter.NZ(row.ItemArray(dti), "").Length Then
                                    cmd.Parameters.AddWithValue("@" & row.Table.Columns(dti).ColumnName, Left(row.ItemArray(dti), lCharsAllowed))
                                    ErrorContent &= vbNewLine & "Eingabe zu lang (max. " & lCharsAllowed & " Zeichen),  Daten wurden abgeschnitten: " & vbNewLine & "'" & row.ItemArray(dti) & "'" & vbNewLine
                                Else
                                    cmd.Parameters.AddWithValue("@" & row.Table.Columns(dti).ColumnName, row.ItemArray(dti))
                                End If
                                '#########################################################
                            Else
                                cmd.Parameters.AddWithValue("@" & row.Table.Columns(dti).ColumnName, row.ItemArray(dti))
                            End If
                        End If
                    End If
                End If
            End If
        Next
    End Function

    ''' <summary>
    ''' Builds the WHERE part from the identity columns, with current values as parameters. Identity
    ''' columns are always in the blacklist from GetBlacklistColumns, so they never appear in the
    ''' SET list and the parameter names do not collide.
    ''' </summary>
    Private Function GetSqlCommandListUpdateIdentityPairs(ByRef cmd As SqlCommand, ByRef row As DataRow, ByRef htIdentity As HashSet(Of String), ByRef htColumnNames As HashSet(Of String)) As String
        GetSqlCommandListUpdateIdentityPairs = ""
        Dim bDelimiter As Boolean = True
        For dti As Integer = 0 To row.ItemArray.Length - 1
            If htIdentity Is Nothing OrElse htIdentity.Contains(row.Table.Columns(dti).ColumnName.ToLower) Then
                If htColumnNames Is Nothing OrElse htIdentity.Contains(row.Table.Columns(dti).ColumnName.ToLower) Then
                    If Not bDelimiter Then GetSqlCommandListUpdateIdentityPairs += ", " Else bDelimiter = False
                    GetSqlCommandListUpdateIdentityPairs += row.Table.Columns(dti).ColumnName & " = @" & row.Table.Columns(dti).ColumnName
                    cmd.Parameters.AddWithValue("@" & row.Table.Columns(dti).ColumnName, row.ItemArray(dti))
                End If
            End If
        Next
    End Function

    ''' <summary>
    ''' Returns the first local column, in local column order, that is in the identity set, or ""
    ''' when none is.
    ''' </summary>
    Private Function GetFirstIdentityColumnName(ByRef DT As DataTable, ByRef htIdentity As HashSet(Of String)) As String
        For i As Integer = 0 To DT.Columns.Count - 1
            If Not htIdentity Is Nothing AndAlso htIdentity.Contains(DT.Columns(i).ColumnName.ToLower) Then
                Return DT.Columns(i).ColumnName
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Reads the Original version, so the row must have one. Added rows do not.
    ''' </summary>
    Private Function GetFirstIdentityColumnValue(ByRef row As DataRow, ByRef htIdentity As HashSet(Of String)) As String
        For i As Integer = 0 To row.Table.Columns.Count - 1
            If Not htIdentity Is Nothing AndAlso htIdentity.Contains(row.Table.Columns(i).ColumnName.ToLower) Then
                Return row.Item(i, DataRowVersion.Original).ToString
            End If
        Next
        Return ""
    End Function

    ''' <summary>
    ''' Columns never written by INSERT or UPDATE: identity, auto-increment and read-only columns
    ''' from the database schema, plus the names in ColumnUpdateBlacklist, all lowercased.
    ''' </summary>
    Private Function GetBlacklistColumns(ByVal TableName As String) As HashSet(Of String)
        Dim result As HashSet(Of String) = New HashSet(Of String)
        Dim QS As String = "SELECT TOP 0 *  FROM [dbo].[" & TableName.Replace("[", "").Replace("]", "").Replace("dbo.", "") & "]"
        Dim WasClosed As Boolean = OpenConnection()
        Dim cmd As SqlCommand = New SqlCommand(QS, Connection)
        cmd.CommandTimeout = 0
        If UseTransaction AndAlso Transaction IsNot Nothing Then cmd.Transaction = Transaction
        Using dr As SqlDataReader = cmd.ExecuteReader()
            Using dt As DataTable = dr.GetSchemaTable()
                dr.Close()
                If WasClosed Then CloseConnection()
                'Identity Spalten hinzufügen
                For Each iRow As DataRow In dt.Rows
                    If iRow("IsIdentity") Or iRow("isAutoIncrement") Or iRow("IsReadOnly") Then
                        AddColumnNameToHashSet(result, iRow("ColumnName"))
                    End If
                Next
                'allgemeine Updateblacklist-Columns hinzu
                For Each cn As ColumnNameObject In ColumnUpdateBlacklist
                    AddColumnNameToHashSet(result, cn.ColumnName)
                Next
                Return result
            End Using
        End Using
    End Function

    ''' <summary>
    ''' All database column names of the table, lowercased. Used to leave out local-only columns
    ''' from SELECT, INSERT and UPDATE.
    ''' </summary>
    Private Function GetDBColumnNames(ByVal TableName As String) As HashSet(Of String)
        Dim result As HashSet(Of String) = New HashSet(Of String)
        Dim QS As String = "SELECT TOP 0 *  FROM [dbo].[" & TableName.Replace("[", "").Replace("]", "").Replace("dbo.", "") & "]"
        Dim cmd As SqlCommand = New SqlCommand(QS, Connection)
        cmd.CommandTimeout = 0
        If UseTransaction AndAlso Transaction IsNot Nothing Then cmd.Transaction = Transaction
        Dim WasClosed As Boolean = OpenConnection()
        Using dr As SqlDataReader = cmd.ExecuteReader()
            Using dt As DataTable = dr.GetSchemaTable()
                dr.Close()
                If WasClosed Then CloseConnection()
                For Each iRow As DataRow In dt.Rows
                    AddColumnNameToHashSet(result, iRow("ColumnName"))
                Next
                Return result
            End Using
        End Using
    End Function

    ''' <summary>
    ''' Copies SyncColumn from source rows into added or modified destination rows that have the
    ''' same IDColumn value. Both arrays are sorted ascending by ID, so the source index only moves
    ''' forward. For example source IDs 1, 3, 5 and destination rows 3 and 5 copy from indexes 1 and
    ''' 2. IDs must convert to Int32. A destination ID above the last source ID ends the walk
    ''' through the Catch.
    ''' </summary>
    Private Sub SynchronizeTableColumn(DTSource As DataTable, DTDestination As DataTable, SyncColumn As String, IDColumn As String)
        Dim i As Long = 0
        Try
            Dim dtcolssource As DataRow() = DTSource.Select(IDColumn & " IS NOT NULL", IDColumn)
            Dim dtcolsdest As DataRow() = DTDestination.Select(IDColumn & " IS NOT NULL", IDColumn)

            For Each dcRow As DataRow In dtcolsdest
                Select Case dcRow.RowState
                    Case DataRowState.Added, DataRowState.Modified
                        Do While (Convert.ToInt32(dtcolssource(i)(IDColumn)) < Convert.ToInt32(dcRow(IDColumn)))
                            i += 1
                        Loop
                        If Convert.ToInt32(dtcolssource(i)(IDColumn)) = Convert.ToInt32(dcRow(IDColumn)) Then
                            dcRow(SyncColumn) = dtcolssource(i)(SyncColumn)
                        End If
                End Select
            Next
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' Inserts the row and reads back its identity in the same batch with SCOPE_IDENTITY. The
    ''' returned value replaces the row's temporary negative ID, for example -1 becomes 57.
    ''' SCOPE_IDENTITY yields NULL when no identity was generated, and then the row is left alone.
    ''' Other failures append the message and reject the row's changes, which removes an added row
    ''' from the table.
    ''' </summary>
    Private Sub InsertRow(ByVal dr As DataRow, ByVal TableName As String, ByVal IdentityColumn As String, ByVal htColumnNames As HashSet(Of String), ByVal htBlacklist As HashSet(Of String))
        Dim Command As SqlCommand
        Dim sSQL As String = ""
        Try
            Command = New SqlCommand(sSQL, Connection)
            Command.CommandTimeout = 0
            Command.CommandType = CommandType.Text
            If UseTransaction AndAlso Transaction IsNot Nothing Then Command.Transaction = Transaction
            sSQL &= "INSERT INTO [dbo].[" & TableName.Replace("[", "").Replace("]", "").Replace("dbo.", "") & "] ("
            sSQL &= GetInsertColumnNames(htBlacklist, htColumnNames, GetDataTableFromDS)
            sSQL &= ") VALUES ("
            sSQL &= GetInsertColumnValues(Command, dr, htBlacklist, htColumnNames, TableName, UpdateErrorContent)
            sSQL &= "); SELECT SCOPE_IDENTITY() AS New_ID"
            Command.CommandText = sSQL
            Dim WasClosed As Boolean = OpenConnection()
            Dim newId As Object = Command.ExecuteScalar
            If WasClosed Then CloseConnection()
            ' Writing the identity column works because UpdateRows clears its ReadOnly flag first.
            If Not newId Is DBNull.Value Then dr(IdentityColumn) = Convert.ToInt32(newId)
        Catch ex As StringTooLongException 'Verhindert, das ein abgeschnittener String eingetragen wird
            Throw ex
        Catch ex As Exception
            UpdateErrorContent &= vbNewLine & ex.Message & vbNewLine
            dr.RejectChanges()
        End Try
    End Sub

    ''' <summary>
    ''' Builds and runs UPDATE ... SET ... WHERE identity = value. It returns without a database
    ''' call when no column changed or no identity column is found. Errors append the message and
    ''' reject the row's changes.
    ''' </summary>
    Private Sub UpdateRow(ByVal dr As DataRow, ByVal TableName As String, ByVal IdentityColumn As String, ByVal htIdentity As HashSet(Of String), ByVal htColumnNames As HashSet(Of String), ByVal htBlacklist As HashSet(Of String), ByVal UpdateAddedRow As Boolean)
        Dim Command As SqlCommand
        Dim sSQL As String = ""
        Dim sQueryString As String
        Try
            Command = New SqlCommand(sSQL, Connection)
            Command.CommandTimeout = 0
            Command.CommandType = CommandType.Text
            If UseTransaction AndAlso Transaction IsNot Nothing Then Command.Transaction = Transaction
            sSQL &= "UPDATE [dbo].[" & TableName.Replace("[", "").Replace("]", "").Replace("dbo.", "") & "]"
            sSQL &= " SET "
            sQueryString = GetSqlCommandListUpdatePairs(Command, dr, htBlacklist, htColumnNames, UpdateAddedRow, TableName, UpdateErrorContent)
            sSQL &= sQueryString
            If sQueryString.Length = 0 Then Exit Sub
            sSQL &= " WHERE "
            sQueryString = GetSqlCommandListUpdateIdentityPairs(Command, dr, htIdentity, htColumnNames)
            sSQL &= sQueryString
            If sQueryString.Length = 0 Then Exit Sub
            Command.CommandText = sSQL
            Dim WasClosed As Boolean = OpenConnection()
            Command.ExecuteNonQuery()
            If WasClosed Then CloseConnection()
        Catch ex As Exception
            UpdateErrorContent &= vbNewLine & ex.Message & vbNewLine
            dr.RejectChanges()
        End Try
    End Sub

    ''' <summary>
    ''' Deletes one row by its Original identity value, since a deleted row has no Current version.
    ''' With UseSafeDelete the gp_SafeDelete procedure is called, and a returned value of 0 means
    ''' failure. Otherwise a plain DELETE runs, and a False result is mapped to 0. When CountErrors
    ''' is set, a failure restores the row, records its ID in ErrorIDs and returns 1; otherwise it
    ''' returns 0.
    ''' </summary>
    Private Function DeleteRow(ByVal dr As DataRow, ByVal TableName As String, ByVal IdentityColumn As String, ByVal CountErrors As Boolean) As Integer 'gibt back, ob der Datensatz wegen Verwendung nicht gelöscht werden konnte
        Try
            Dim frv As cls_MKSQLDataAccess.cls_FiredStoredProcedure_ReturnValue = New cls_MKSQLDataAccess.cls_FiredStoredProcedure_ReturnValue
            frv.ValObject = -1
            If IdentityColumn.Length > 0 Then
                Dim WasClosed As Boolean = OpenConnection()
                If UseSafeDelete Then
                    'Löschversuch
                    cls_MKSQLDataAccess.FireStoredProcedure_ReturnDT(Connection, 0, Nothing, "[dbo].[gp_SafeDelete]", Transaction, TableName, IdentityColumn, dr.Item(IdentityColumn, DataRowVersion.Original).ToString, True, frv)
                Else
                    If Not cls_MKSQLDataAccess.FireProcedure(Connection, 0, "DELETE " & TableName & " WHERE " & IdentityColumn & " = " & dr.Item(IdentityColumn, DataRowVersion.Original).ToString, Transaction) Then
                        frv.ValObject = 0
                    End If
                End If
                If WasClosed Then CloseConnection()
                If Convert.ToInt32(frv.ValObject) = 0 Then
                    If CountErrors Then
                        dr.RejectChanges()
                        ' The function name acts as the result variable, which starts at 0, so a
                        ' failed delete returns 1.
                        DeleteRow = DeleteRow + 1
                        ErrorIDs.Add(dr.Item(IdentityColumn, DataRowVersion.Original).ToString)
                    End If
                End If
            Else
                If CountErrors Then dr.RejectChanges()
            End If
        Catch ex As Exception
            If CountErrors Then
                dr.RejectChanges()
                DeleteRow = DeleteRow + 1
                ErrorIDs.Add(dr.Item(IdentityColumn, DataRowVersion.Original).ToString)
            End If
        End Try
    End Function

    ''' <summary>
    ''' Writes the given rows to every update table. First each table is checked for access. Then
    ''' added and modified rows are inserted or updated table by table, in list order. Deletes run
    ''' last, in reverse order. Afterwards the collected errors are shown once and the table is
    ''' refilled if FillAfterUpdate is set. Exceptions end the run through the Finally without a
    ''' rethrow.
    ''' </summary>
    Private Sub UpdateRows(ByRef drTemp() As DataRow)
        Dim iResult As Integer = 0
        Dim ReIdentityColumnName As String = ""

        ErrorIDs.Clear()

        ' Both ErrorIDs.Clear above and this guard run before the Try, so a nested call clears
        ' ErrorIDs and returns without touching the flags.
        If _semUpdate Then Exit Sub
        Try
            _semUpdate = True
            If drTemp Is Nothing OrElse drTemp.Length <= 0 Then Exit Sub
            If UpdateTables Is Nothing OrElse UpdateTables.Count <= 0 Then Exit Sub


            Dim TestConnError As String = ""
            Dim bReFillWhenFinished As Boolean
            For iT As Integer = 0 To UpdateTables.Count - 1
                ' After the first table that cannot be queried, every pending change is rejected.
                ' Rows end up unchanged or out of the table, so the later loops find nothing to
                ' write.
                If TestConnError = "" Then
                    TestConnError = cls_MKTypeConverter.NZ(TestSelectConnection(UpdateTables(iT).TableName), "")
                    If TestConnError <> "" Then
                        For Each dr As DataRow In drTemp
                            dr.RejectChanges()
                        Next
                    End If
                End If
            Next
            ' If a caller already holds _semFill, refilling is left to that caller. Otherwise this
            ' run takes the flag, so fills requested during the writes are skipped.
            If _semFill Then
                bReFillWhenFinished = False
            Else
                bReFillWhenFinished = True
                _semFill = True
            End If

            '*** Kopie der Spalte mit Identity der 1. Tabelle in den Folgetabellen
            For iUpdateTables As Integer = 0 To UpdateTables.Count - 1
                Dim SqlClNames As HashSet(Of String) = GetDBColumnNames(UpdateTables(iUpdateTables).TableName)
                Dim SqlClIdentity As HashSet(Of String) = GetDBIdentityColumns(UpdateTables(iUpdateTables).TableName)
                Dim SqlClBlacklist As HashSet(Of String) = GetBlacklistColumns(UpdateTables(iUpdateTables).TableName)
                ' The identity column is looked up in the local table. ReadOnly is cleared so
                ' InsertRow can store the database-generated ID.
                Dim IdentityColumnName As String = GetFirstIdentityColumnName(drTemp(0).Table, SqlClIdentity)
                drTemp(0).Table.Columns(IdentityColumnName).ReadOnly = False

                'Erstelle Neuen Datensatz in allen Folgetabellen
                If iUpdateTables = 0 Then
                    ReIdentityColumnName = IdentityColumnName
                Else
                    Using DT As DataTable = New DataTable
                        FillTable(DT, False, _last_Filter_Array)
                        SynchronizeTableColumn(DT, drTemp(0).Table, IdentityColumnName, ReIdentityColumnName)
                    End Using
                End If

                For Each dr As DataRow In drTemp
                    'Hier werden alle Datensätze in den Tabellen aktualisiert, die auch in gewünschtem Zustand sind
                    Select Case dr.RowState
                        Case DataRowState.Added, DataRowState.Modified
                            'Insert
                            If dr.Item(IdentityColumnName) Is DBNull.Value OrElse Convert.ToInt32(dr.Item(IdentityColumnName)) < 0 Then
                                InsertRow(dr, UpdateTables(iUpdateTables).TableName, IdentityColumnName, SqlClNames, SqlClBlacklist)
                                'Update
                            Else
                                UpdateRow(dr, UpdateTables(iUpdateTables).TableName, IdentityColumnName, SqlClIdentity, SqlClNames, SqlClBlacklist, dr.RowState = DataRowState.Added)
                            End If
                            ' Changes are accepted only after the last table, so earlier tables
                            ' still see the Modified state and Original values that the SET list
                            ' depends on.
                            If iUpdateTables = UpdateTables.Count - 1 Then dr.AcceptChanges()
                    End Select
                Next
            Next

            'Lösche alles, was von der Tabelle gelöscht werden muss
            For iUpdateTables As Integer = UpdateTables.Count - 1 To 0 Step -1
                Dim SqlClIdentity As HashSet(Of String) = GetDBIdentityColumns(UpdateTables(iUpdateTables).TableName)
                For Each dr As DataRow In drTemp
                    If dr.RowState = DataRowState.Deleted Then
                        Dim lSegId As Integer = CInt(dr.Item(GetFirstIdentityColumnName(dr.Table, SqlClIdentity), DataRowVersion.Original))
                        iResult += DeleteRow(dr, UpdateTables(iUpdateTables).TableName, GetFirstIdentityColumnName(dr.Table, SqlClIdentity), IIf(iUpdateTables = 0, True, False))
                    End If
                    ' The pass for the first table, which is the final pass, accepts all rows.
                    ' This removes deleted rows from the table for good, while rows restored by
                    ' DeleteRow stay.
                    If iUpdateTables = 0 Then dr.AcceptChanges()
                Next
            Next
            ' Adds one line counting the rows that could not be deleted, with singular wording
            ' when the count is 1.
            If iResult > 0 Then UpdateErrorContent &= vbNewLine & IIf(iResult = 1, "Ein Datensatz konnte nicht gelöscht werden, er wird bereits verwendet.", iResult & " Datensätze konnten nicht gelöscht werden, sie werden bereits verwendet.") & vbNewLine
            ' The refill happens only if this run took _semFill. The flag is cleared first so
            ' Fill's FillTable is not blocked.
            If bReFillWhenFinished Then
                _semFill = False
                If _fillAfterUpdate Then Fill(_last_Filter_Array)
            End If
            ' Exit Sub still runs the Finally, which clears both flags and shows the collected
            ' messages.
            Exit Sub
        Catch ex As Exception

        Finally
            _semUpdate = False
            _semFill = False
            If UpdateErrorContent <> "" Then MessageBox.Show(UpdateErrorContent)
            UpdateErrorContent = ""
        End Try
    End Sub

    ''' <summary>
    ''' Runs the fill that matches FillMethod (ValueList is not handled here) and then marks the
    ''' identity columns as auto-increment. With CheckSem, a fill is skipped while UpdateRows holds
    ''' _semFill. The parameters are cloned before the fill so later changes by the caller do not
    ''' affect ReFresh.
    ''' </summary>
    Private Sub FillTable(ByRef DT As DataTable, ByVal CheckSem As Boolean, ByVal ParamArray FilterParams() As Object)
        If CheckSem AndAlso _semFill Then Exit Sub

        If FilterParams IsNot Nothing Then
            _last_Filter_Array = FilterParams.Clone
        Else
            _last_Filter_Array = Nothing
        End If

        Select Case FillMethod
            Case FillMethod.TableOrView
                FillViaStatement(DT, FilterParams)
            Case FillMethod.StoredProcedure
                FillViaStoredProcedure(DT, FilterParams)
        End Select
        SetAutoIncrement(DT)
    End Sub

    ''' <summary>
    ''' Gives each update table's identity column in the local table an auto-increment starting at
    ''' -1 and stepping by -1. New rows then get -1, -2, -3 and so on, values that cannot clash with
    ''' database IDs and that UpdateRows treats as not yet inserted. If a table has no such column,
    ''' the With fails and the remaining tables are skipped.
    ''' </summary>
    Private Sub SetAutoIncrement(ByVal DT As DataTable)
        Try
            If DT IsNot Nothing AndAlso DT.Columns.Count > 0 Then
                If UpdateTables IsNot Nothing AndAlso UpdateTables.Count > 0 Then
                    For iUpdateTables As Integer = 0 To UpdateTables.Count - 1
                        Dim SqlClIdentity As HashSet(Of String) = GetDBIdentityColumns(UpdateTables(iUpdateTables).TableName)
                        With DT.Columns(GetFirstIdentityColumnName(DT, SqlClIdentity))
                            .AutoIncrement = True
                            .AutoIncrementSeed = -1L
                            .AutoIncrementStep = -1L
                        End With
                    Next
                End If
            End If
        Catch

        End Try
    End Sub

    ''' <summary>
    ''' The four converters below translate between the string lists the designer serializes and the
    ''' typed name objects.
    ''' </summary>
    Private Function ConvertTNO2String(ByVal TNO As TableNameObject) As String
        Return TNO.TableName
    End Function

    Private Function ConvertCNO2String(ByVal CNO As ColumnNameObject) As String
        Return CNO.ColumnName
    End Function

    Private Function ConvertString2TNO(ByVal s As String) As TableNameObject
        Return New TableNameObject(s)
    End Function

    Private Function ConvertString2CNO(ByVal s As String) As ColumnNameObject
        Return New ColumnNameObject(s)
    End Function

    ''' <summary>
    ''' Fills the first table from FillString when FillMethod is ValueList, but only if the table
    ''' already has columns. Values are split on ";" and placed row by row, starting a new row after
    ''' every Columns.Count values. With columns Int32 and String, "1;A;2;B;3" gives (1,A), (2,B)
    ''' and a last row with 3 and the String column left at its default. Blank items become DBNull.
    ''' A conversion error clears the table.
    ''' </summary>
    Public Sub FillValueList()
        Dim sValues() As String
        Dim iColumns As Integer
        Try
            If _DS IsNot Nothing AndAlso _DS.Tables.Count > 0 AndAlso _DS.Tables(0).Columns.Count > 0 AndAlso FillMethod = FillMethod.ValueList Then
                Dim Args As BeforeFillEventArgs = New BeforeFillEventArgs
                RaiseEvent BeforeFillWithList(Me, Args)
                If Args.Cancel Then
                    Exit Sub
                End If
                If cls_MKTypeConverter.NZ(FillString, "") <> "" Then
                    _DS.Tables(0).Clear()
                    Dim NewRow As DataRow = _DS.Tables(0).NewRow()
                    sValues = Split(FillString, ";")
                    For iValueLoops As Integer = 0 To sValues.Count - 1
                        If cls_MKTypeConverter.NZ(Trim(sValues(iValueLoops)), "") = "" Then
                            NewRow(iColumns) = DBNull.Value
                        Else
                            ' Convert.ChangeType converts to the column type using the current
                            ' culture. A value that cannot be converted jumps to the Catch, which
                            ' clears the table.
                            NewRow(iColumns) = Convert.ChangeType(Trim(sValues(iValueLoops)), NewRow.Table.Columns(iColumns).DataType)
                        End If
                        iColumns += 1
                        If iColumns = _DS.Tables(0).Columns.Count Then
                            iColumns = 0
                            NewRow.EndEdit()
                            _DS.Tables(0).Rows.Add(NewRow)
                            ' A new row is started only if values remain, so a list that ends
                            ' exactly on a row boundary does not leave an empty trailing row.
                            If iValueLoops < sValues.Count - 1 Then NewRow = _DS.Tables(0).NewRow
                        End If
                    Next iValueLoops

                    ' A partly filled last row is still Detached and is added here. A row already
                    ' added above is Added, not Detached, so it is not added twice.
                    If NewRow.RowState = DataRowState.Detached Then
                        NewRow.EndEdit()
                        _DS.Tables(0).Rows.Add(NewRow)
                    End If
                    RaiseEvent AfterFillWithList(Me, New EventArgs)
                End If
            End If
        Catch
            Try
                _DS.Tables(0).Clear()
            Catch

            End Try
        End Try
    End Sub

    ''' <summary>
    ''' Gathers the lowercased names of the fill table (for TableOrView only) and of every update
    ''' table, and records each one once in _DVQueriedTableNames. TableNewRow calls it for every new
    ''' row.
    ''' </summary>
    Private Sub getTableDefaultValueExpressions()
        Dim aList As ArrayList
        Try
            aList = New ArrayList
            If Me.FillMethod = FillMethod.TableOrView AndAlso cls_MKTypeConverter.NZ(FillString, "").Length > 0 Then
                aList.Add(FillString.ToLower)
            End If
            For Each TNO As TableNameObject In UpdateTables
                If cls_MKTypeConverter.NZ(TNO.TableName, "").Length > 0 AndAlso Not aList.Contains(TNO.TableName.ToLower) Then
                    aList.Add(TNO.TableName.ToLower)
                End If
            Next
            For Each sTablename As String In aList
                Try
                    If Not _DVQueriedTableNames.Contains(sTablename) Then _DVQueriedTableNames.Add(sTablename)
                Catch ex As Exception

                End Try
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Designer-serialized string form of the blacklist, hidden from the property grid. The setter
    ''' replaces the whole list, and Nothing or an empty list empties it.
    ''' </summary>
    <DebuggerNonUserCode()> _
    <Category("Update"), Browsable(False)> _
<DesignerSerializationVisibility(DesignerSerializationVisibility.Visible), NotifyParentProperty(True), Description("Columns, die beim Update ausgeschlossen sind."), TypeConverter(GetType(MKBindableTableAdapterTypeConverter))> _
    Public Property ColumnUpdateBlacklistStream As List(Of String)
        Get
            Return _ColumnUpdateBlacklist.ConvertAll(Of String)(AddressOf ConvertCNO2String)
        End Get
        Set(value As List(Of String))
            _ColumnUpdateBlacklist.Clear()
            If value IsNot Nothing AndAlso value.Count > 0 Then
                _ColumnUpdateBlacklist.AddRange(value.ConvertAll(Of ColumnNameObject)(AddressOf ConvertString2CNO))
            End If

        End Set
    End Property
    ''' <summary>
    ''' Typed view of the same list, shown in the property grid but not serialized, so changes reach
    ''' code only through ColumnUpdateBlacklistStream.
    ''' </summary>
    <DebuggerNonUserCode()> _
    <Category("Update"), Browsable(True)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), NotifyParentProperty(True), Description("Columns, die beim Update ausgeschlossen sind."), TypeConverter(GetType(MKBindableTableAdapterTypeConverter))> _
    Public ReadOnly Property ColumnUpdateBlacklist As List(Of ColumnNameObject)
        Get
            Return _ColumnUpdateBlacklist
        End Get
    End Property

    ''' <summary>
    ''' Serialized string form of UpdateTables. The setter replaces the list in place, keeping the
    ''' same List instance.
    ''' </summary>
    <DebuggerNonUserCode()> _
    <Category("Update"), Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Visible), NotifyParentProperty(True), Description("Zu aktualisierende Tabellen."), TypeConverter(GetType(MKBindableTableAdapterTypeConverter))> _
    Public Property UpdateTablesStream As List(Of String)
        Get
            Return _UpdateTables.ConvertAll(Of String)(AddressOf ConvertTNO2String)
        End Get
        Set(value As List(Of String))
            _UpdateTables.Clear()
            If value IsNot Nothing AndAlso value.Count > 0 Then
                _UpdateTables.AddRange(value.ConvertAll(Of TableNameObject)(AddressOf ConvertString2TNO))
            End If

        End Set
    End Property
    ''' <summary>
    ''' Live list read by UpdateRows, Fill, SetAutoIncrement and getUpdatableColumns. Its order
    ''' decides which table supplies the row identity.
    ''' </summary>
    <DebuggerNonUserCode()> _
    <Category("Update"), Browsable(True)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), NotifyParentProperty(True), Description("Zu aktualisierende Tabellen."), TypeConverter(GetType(MKBindableTableAdapterTypeConverter))> _
    Public ReadOnly Property UpdateTables As List(Of TableNameObject)
        Get
            Return _UpdateTables
        End Get
    End Property
    ''' <summary>
    ''' Read-only shadow of DataMember, so the designer and callers cannot change the binding that
    ''' InitializeBindingSource manages through MyBase.
    ''' </summary>
    <DebuggerNonUserCode()> _
    <Category("BindingSource"), Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), NotifyParentProperty(True), Description("Enthält das DataMember der BindingSource")> _
    Public Overloads ReadOnly Property DataMember As String
        Get
            Return MyBase.DataMember
        End Get
    End Property
    ''' <summary>
    ''' Read-only shadow of DataSource, for the same reason as DataMember.
    ''' </summary>
    <DebuggerNonUserCode()> _
    <Category("BindingSource"), Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), NotifyParentProperty(True), Description("Enthält die DataSource der BindingSource")> _
    Public Overloads ReadOnly Property DataSource As Object
        Get
            Return MyBase.DataSource
        End Get
    End Property
    <DebuggerNonUserCode()> _
    <Category("DataSet"), Browsable(True)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), NotifyParentProperty(True), Description("Das DataSet, auf welchem der TableAdapter arbeitet"), TypeConverter(GetType(MKBindableTableAdapterTypeConverter))> _
    Public ReadOnly Property DS() As DataSet
        Get
            If _DS Is Nothing Then _DS = New DataSet
            Return _DS
        End Get
    End Property
    ''' <summary>
    ''' Goes through GetDataTableFromDS, so reading it can create the working table and rebind the
    ''' component.
    ''' </summary>
    <DebuggerNonUserCode()> _
    <Category("DataSet"), Browsable(False)> _
    <DesignerSerializationVisibility(DesignerSerializationVisibility.Hidden), Description("Die DataTable, auf welchem der TableAdapter arbeitet")> _
    Public ReadOnly Property Table() As DataTable
        Get
            Return GetDataTableFromDS()
        End Get
    End Property
    ''' <summary>
    ''' The getter returns a new compressed schema stream on each read. The setter restores the
    ''' schema first, then refills a value list, which needs the restored columns, and rebinds last.
    ''' </summary>
    <DebuggerNonUserCode()> _
    <Category("DataSet"), Browsable(False)> _
<DesignerSerializationVisibility(DesignerSerializationVisibility.Visible), NotifyParentProperty(True), Description("Stream des DataSet, auf welchem der TableAdapter arbeitet")> _
    Public Property DSStream() As MemoryStream
        Get
            Return CompressDataset()
        End Get
        Set(ByVal Value As MemoryStream)
            DecompressDataset(Value)
            FillValueList()
            InitializeBindingSource()
        End Set
    End Property
    ''' <summary>
    ''' Returns Nothing at design time. Otherwise a missing connection is fetched once through
    ''' D_GetFormConnection, opened if closed, and stored. A stored connection is returned when it
    ''' is Open or Closed, or when no delegate is set. In other states, for example Executing, the
    ''' delegate is asked again on each access and its result is not stored.
    ''' </summary>
    <DebuggerNonUserCode()> _
    Public Property Connection As SqlConnection
        Get
            Dim gotConnection As SqlConnection
            If DesignMode Then
                'not able to reach both form and main pars during design mode
                gotConnection = Nothing
            Else
                If _connection Is Nothing AndAlso D_GetFormConnection IsNot Nothing Then
                    _connection = D_GetFormConnection.Invoke
                    If _connection IsNot Nothing AndAlso _connection.State = ConnectionState.Closed Then _connection.Open()
                End If
                If _connection Is Nothing OrElse _connection.State = ConnectionState.Open OrElse _connection.State = ConnectionState.Closed OrElse D_GetFormConnection Is Nothing Then
                    gotConnection = _connection
                Else
                    gotConnection = D_GetFormConnection.Invoke
                End If
            End If
            Return gotConnection
        End Get
        Set(value As SqlConnection)
            _connection = value
        End Set
    End Property
    ''' <summary>
    ''' Switching to ValueList immediately loads the rows from FillString.
    ''' </summary>
    <DebuggerNonUserCode()> _
    <Description("Die Füllmethode"), Category("Fill"), DefaultValue(Global.FenlaRia.FillMethod.TableOrView), Browsable(True)> _
    Public Property FillMethod As FillMethod
        Get
            Return _fillMethod
        End Get
        Set(ByVal value As FillMethod)
            _fillMethod = value
            If _fillMethod = FillMethod.ValueList Then FillValueList()
            NotifyProptertyChanged("FillMethod")
        End Set
    End Property

    ''' <summary>
    ''' Fill keys the position on the first identity column of the first update table when one
    ''' exists, and only falls back to the first column otherwise.
    ''' </summary>
    <DebuggerNonUserCode()> _
    <Description("Gibt an, ob die BindingSource ihre Position nach Befüllen automatisch wiederfinden soll, hierfür wird immer das erste Column der DataTable verwendet."), Category("Fill"), DefaultValue(True), Browsable(True)> _
    Public Property FindPositionAfterFill As Boolean
        Get
            Return _FindPositionAfterFill
        End Get
        Set(Value As Boolean)
            _FindPositionAfterFill = Value
            NotifyProptertyChanged("FindPositionAfterFill")
        End Set
    End Property

    ''' <summary>
    ''' Matters only when FillMethod is StoredProcedure, where Fill loads the whole DataSet. It also
    ''' names the auto-created table "Table".
    ''' </summary>
    <DebuggerNonUserCode()> _
    <Description("Wenn True, dann wird der Fill via StoredProcedure auf das DataSet anstelle der DataTable durchgeführt."), Category("Fill"), DefaultValue(False), Browsable(True)> _
    Public Property Fill_DataSet As Boolean
        Get
            Return _Fill_DataSet
        End Get
        Set(Value As Boolean)
            _Fill_DataSet = Value
        End Set
    End Property

    <DebuggerNonUserCode()> _
    <Description("Gibt an, ob die Datatable nach dem Update erneut gefüllt werden soll."), Category("Update"), DefaultValue(False), Browsable(True)> _
    Public Property FillAfterUpdate As Boolean
        Get
            Return _fillAfterUpdate
        End Get
        Set(ByVal value As Boolean)
            _fillAfterUpdate = value
            NotifyProptertyChanged("FillAfterUpdate")
        End Set
    End Property
    <DebuggerNonUserCode()> _
    <Description("Gibt an, ob beim Löschen von Datensätzen die gespeicherte Prozedur SafeDelete verwendet werden soll."), Category("Update"), DefaultValue(False), Browsable(True)> _
    Public Property UseSafeDelete As Boolean
        Get
            Return _useSafeDelete
        End Get
        Set(ByVal value As Boolean)
            _useSafeDelete = value
            NotifyProptertyChanged("UseSafeDelete")
        End Set
    End Property
    ''' <summary>
    ''' Reading never returns Nothing. Setting it reloads a value list, and FillValueList does
    ''' nothing unless FillMethod is ValueList.
    ''' </summary>
    <DebuggerNonUserCode()> _
    <Description("Der String für die Füllmethode, das ist entweder der Tabellen- oder Sichtname (für Fill TableOrView), der Name einer Stored Procedure oder eine semikolongetrennte Wertliste (für Füllmethode ValueList)."), Category("Fill"), Browsable(True)> _
    Public Property FillString As String
        Get
            Return cls_MKTypeConverter.NZ(_fillString, "")
        End Get
        Set(ByVal value As String)
            _fillString = value
            FillValueList()
        End Set
    End Property
    <DebuggerNonUserCode()> _
    <Description("Wenn True, dann werden alle Spaltenwerte zum Update an die DB geschickt, wenn False, wird vorher überprüft, ob der Spaltenwert sich überhaupt geändert hat."), Category("Update"), DefaultValue(False), Browsable(True)> _
    Public Property AlwaysUpdateAllColumns() As Boolean
        Get
            Return _alwaysUpdateAllColumns
        End Get
        Set(ByVal value As Boolean)
            _alwaysUpdateAllColumns = value
            NotifyProptertyChanged("AlwaysUpdateAllColumns")
        End Set
    End Property
    ''' <summary>
    ''' Takes effect through GetSelectColumnList on statement fills only.
    ''' </summary>
    <DebuggerNonUserCode()> _
    <Description("Wenn True, dann werden durch den Fill mit Statement keine weiteren Columns der Tabelle hinzugefügt, vorausgesetzt, die Tabelle existiert bereits mit mindestens einer definierten Column."), Category("Fill"), DefaultValue(False), Browsable(True)> _
    Public Property Keep_Columns() As Boolean
        Get
            Return _keep_Columns
        End Get
        Set(ByVal value As Boolean)
            _keep_Columns = value
            NotifyProptertyChanged("Keep_Columns")
        End Set
    End Property
    <DebuggerNonUserCode()> _
    <Browsable(False)> _
    Public Property Transaction As SqlTransaction
        Get
            Return _transaction
        End Get
        Set(value As SqlTransaction)
            _transaction = value
        End Set
    End Property

    ''' <summary>
    ''' A transaction whose Connection is Nothing, as after Commit or Rollback, counts as unusable,
    ''' and commands then run without it.
    ''' </summary>
    <DebuggerNonUserCode()> _
    <Browsable(False)> _
    Public ReadOnly Property UseTransaction As Boolean
        Get
            Return Transaction IsNot Nothing AndAlso Transaction.Connection IsNot Nothing
        End Get
    End Property

    ''' <summary>
    ''' Uses the same row-state selection as Update. ModifiedOriginal counts each modified row once.
    ''' Any error counts as not dirty.
    ''' </summary>
    <DebuggerNonUserCode()> _
    <Browsable(False)> _
    Public ReadOnly Property Dirty As Boolean
        Get
            Dim DR() As DataRow
            Dim iRows As Integer
            Try
                DR = GetDataTableFromDS.Select("", "", DataViewRowState.Added Or DataViewRowState.Deleted Or DataViewRowState.ModifiedOriginal)
                iRows = DR.Count
                Return iRows > 0
            Catch
                Return False
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Removal needs both the base BindingSource permission and AllowDelete.
    ''' </summary>
    Public Overrides ReadOnly Property AllowRemove() As Boolean
        Get
            Return MyBase.AllowRemove And _AllowDelete
        End Get
    End Property

    <Browsable(True)> _
    Public Property AllowDelete() As Boolean
        Get
            Return _AllowDelete
        End Get
        Set(ByVal value As Boolean)
            _AllowDelete = value
        End Set
    End Property

    ''' <summary>
    ''' Returns the stored array itself, so changes to it alter what ReFresh sends.
    ''' </summary>
    <Browsable(False)> _
    Public ReadOnly Property GetFillParams As Object()
        Get
            Return _last_Filter_Array
        End Get
    End Property

    ''' <summary>
    ''' Reloads the data and tries to return to the previously current row. Cancelling BeforeFill,
    ''' or a fill already running, leaves everything unchanged. During the load _semUpdate blocks
    ''' write-backs that data events could trigger. AfterFill is raised only when no exception
    ''' occurred.
    ''' </summary>
    Public Shadows Sub Fill(ByVal ParamArray FilterParams() As Object)
        Dim ArgsBefore As BeforeFillEventArgs
        Dim CU As Object
        Dim pcol As Object
        Dim s As String
        Dim iCount As Integer
        Dim bc As BindingSource
        Dim Identity As HashSet(Of String)
        Try
            If _IsFilling Then Exit Sub
            ArgsBefore = New BeforeFillEventArgs
            RaiseEvent BeforeFill(Me, ArgsBefore)
            If ArgsBefore.Cancel Then
                Exit Sub
            End If

            _IsFilling = True
            _semUpdate = True

            'Position merken
            CU = Nothing
            pcol = Nothing
            ' The key column is the first column of the first table, replaced by the first
            ' identity column of the first update table when one exists. For example, if the
            ' current row has ID 12, the value 12 is remembered and searched for after the fill.
            If Not Current Is Nothing AndAlso FindPositionAfterFill Then
                Try
                    CU = DS.Tables(0).Columns(0).ColumnName
                    If UpdateTables.Count > 0 Then
                        Identity = GetDBIdentityColumns(UpdateTables(0).TableName)
                        If Identity.Count > 0 AndAlso Not cls_MKTypeConverter.IsNullNothingOrEmpty(Identity(0)) Then CU = Identity(0)
                    End If
                    pcol = Current.Row(CU)
                Catch ex As Exception
                End Try
            End If
            If FillMethod <> FillMethod.ValueList Then
                ' A DataSet fill is skipped while UpdateRows holds _semFill, which matches
                ' FillTable's CheckSem rule.
                If FillMethod = FillMethod.StoredProcedure AndAlso _Fill_DataSet Then
                    If Not _semFill Then
                        FillDataSetViaStoredProcedure(DS, FilterParams)
                    End If
                Else
                    FillTable(GetDataTableFromDS, True, FilterParams)
                End If
                ' Re-points _DT, and with it the event handlers, at the table that was just
                ' loaded.
                _DT = GetDataTableFromDS()
            End If

            '######################################################################
            '####   Position wiederfinden
            Dim TablesToDelete As ArrayList = New ArrayList

            If FillMethod = FillMethod.TableOrView AndAlso FillString.Length > 0 Then TablesToDelete.Add(FillString)
            For Each TNO As TableNameObject In UpdateTables
                s = TNO.TableName
                If Not TablesToDelete.Contains(s) Then TablesToDelete.Add(s)
            Next
            iCount = TablesToDelete.Count

            If FindPositionAfterFill AndAlso Not pcol Is Nothing AndAlso Not CU Is Nothing Then
                Try
                    bc = Me
                    ' The remembered value is passed as a string.
                    cls_MKClientSupport.SetBindingSourcePosition(bc, _DT.Columns.Item(CU).ColumnName, pcol.ToString)
                Catch ex As Exception
                End Try
            End If

            ' Both flags are cleared here on success and in the Catch on failure, so neither path
            ' leaves Fill or Update blocked.
            _IsFilling = False
            _semUpdate = False
            RaiseEvent AfterFill(Me, New EventArgs)
        Catch
            _IsFilling = False
            _semUpdate = False
        End Try
    End Sub
    ''' <summary>
    ''' Writes all pending changes of the working table. Nothing happens for ValueList, during a
    ''' fill or update, or when BeforeUpdate is cancelled. EndEdit commits the current edit first so
    ''' that row counts as modified. The connection is opened around the whole run, so the per-row
    ''' helpers find it open and do not close it.
    ''' </summary>
    Public Sub Update()
        Dim ArgsBefore As BeforeFillEventArgs
        If FillMethod = FillMethod.ValueList Then
            Exit Sub
        End If
        If _semUpdate Then
            Exit Sub
        End If
        ArgsBefore = New BeforeFillEventArgs
        RaiseEvent BeforeUpdate(Me, ArgsBefore)
        If ArgsBefore.Cancel Then
            Exit Sub
        End If
        Dim OldBindingPosition As Integer
        Dim DR() As DataRow
        UpdateErrorContent = ""
        ' The position is restored by index afterwards. Deleted or rejected rows can move which
        ' row that index points to, and errors when setting it are ignored.
        OldBindingPosition = Position
        EndEdit()
        Dim WasClosed As Boolean = OpenConnection()
        DR = GetDataTableFromDS().Select("", "", DataViewRowState.Added Or DataViewRowState.Deleted Or DataViewRowState.ModifiedOriginal)
        UpdateRows(DR)
        If WasClosed Then CloseConnection()
        Try
            Position = OldBindingPosition
        Catch ex As Exception

        End Try
        RaiseEvent AfterUpdate(Me, New EventArgs)
    End Sub

    ''' <summary>
    ''' Finds the row whose column ColumnName equals Value and moves to it. Returns True only when a
    ''' row was found, and False when the column is unknown or an error occurs.
    ''' </summary>
    Public Function SetBindingSourcePosition(ByVal ColumnName As String, ByVal Value As Object) As Boolean
        Dim pi As PropertyDescriptor
        Try
            ' The property descriptor comes from the bound list, so ColumnName must match a column
            ' of the bound table.
            pi = CType(Me, ITypedList).GetItemProperties(Nothing).Item(ColumnName)
            If pi IsNot Nothing Then
                Dim iResult As Integer = Find(pi, Value)
                Position = Me.Find(pi, Value)
                If iResult > -1 Then
                    Return True
                Else
                    Return False
                End If
            Else
                Return False
            End If
        Catch
        End Try
    End Function

    ''' <summary>
    ''' Repeats the last fill with the same parameters. Fill() is used when none are stored, which
    ''' gives Fill an empty parameter array. A stored array is passed as the ParamArray itself.
    ''' </summary>
    Public Sub ReFresh()
        Try
            If FillMethod = FillMethod.ValueList Then
                Exit Sub
            End If
            If _last_Filter_Array Is Nothing Then
                Fill()
            Else
                Fill(_last_Filter_Array)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Writes only the given rows. Unlike Update() it raises no BeforeUpdate or AfterUpdate, does
    ''' not call EndEdit and does not open the connection up front. rows must not be Nothing. The
    ''' result is always 0.
    ''' </summary>
    Public Function Update(ByVal rows() As DataRow) As Integer
        Dim iOldPosition As Integer
        If FillMethod = FillMethod.ValueList Then
            Exit Function
        End If
        If rows.Length > 0 Then
            iOldPosition = Position
            UpdateRows(rows)
            Try
                Position = iOldPosition
            Catch

            End Try
        End If
        Return 0
    End Function

    ''' <summary>
    ''' Set while Dispose runs so a nested Dispose call does nothing, and reset afterwards.
    ''' </summary>
    Private _bDisposing As Boolean
    ''' <summary>
    ''' Dispose Objekt.
    ''' </summary>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If Not Me._bDisposing Then
            Me._bDisposing = True
            Try
                If disposing AndAlso (Not Me.components Is Nothing) Then
                    Me.components.Dispose()
                End If
                If disposing Then
                    _commandCollection = Nothing
                    _last_Filter_Array = Nothing
                    _DTC = Nothing
                    _ColumnUpdateBlacklistDefaults = Nothing

                    If _ColumnUpdateBlacklist IsNot Nothing Then
                        _ColumnUpdateBlacklist.Clear()
                        _ColumnUpdateBlacklist = Nothing
                    End If

                    If _UpdateTables IsNot Nothing Then
                        _UpdateTables.Clear()
                        _UpdateTables = Nothing
                    End If

                    If ErrorIDs IsNot Nothing Then
                        ErrorIDs.Clear()
                        ErrorIDs = Nothing
                    End If

                    If _DT IsNot Nothing Then
                        _DT.Dispose()
                    End If

                    If _DS IsNot Nothing Then
                        _DS.Dispose()
                    End If

                    If _transaction IsNot Nothing Then
                        _transaction.Dispose()
                    End If

                    If _connection IsNot Nothing Then
                        _connection.Dispose()
                    End If

                    If _DSStream IsNot Nothing Then _DSStream.Dispose()
                End If
            Finally
                MyBase.Dispose(disposing)
                Me._bDisposing = False
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Returns lowercased column names that can be written in any update table. Identity and
    ''' blacklisted columns are removed after each table's columns are added, so a later table can
    ''' add back a name that an earlier table excluded. For example, id removed as table A's
    ''' identity returns if table B has an ordinary column id.
    ''' </summary>
    Public Function getUpdatableColumns() As HashSet(Of String)
        Dim result As HashSet(Of String) = New HashSet(Of String)
        For iterator As Integer = 0 To UpdateTables.Count - 1
            result.UnionWith(GetDBColumnNames(UpdateTables(iterator).TableName))
            result.ExceptWith(GetDBIdentityColumns(UpdateTables(iterator).TableName))
            result.ExceptWith(GetBlacklistColumns(UpdateTables(iterator).TableName))
        Next
        Return result
    End Function

    Public Delegate Function TD_GetCurrentConnection_Delegate(ByVal WithoutApplicationRole As Boolean) As SqlConnection
    ''' <summary>
    ''' Signature of D_GetFormConnection, which Connection calls when it needs a connection.
    ''' </summary>
    Public Delegate Function TD_GetFormConnection_Delegate() As SqlConnection

End Class
