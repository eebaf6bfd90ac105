' Static helpers that run SQL text and stored procedures over a caller-supplied SqlConnection and
' return DataTables, DataSets, scalars, readers or plain object arrays. The connection-based and
' reader-based GetRecords overloads route through getDataTable or ConvertDataReaderToDataTable and
' then copy every cell into an array indexed (column, row). All three stored-procedure methods
' share one sequence: ask the server for the parameter list, fill the caller's values in by
' position after the return-value slot, run the procedure, then copy the return value into a
' trailing cls_FiredStoredProcedure_ReturnValue if one was passed. No method here opens or closes
' the connection itself, so the caller owns its state.
Imports System.Collections.Specialized
Imports System.Data.Common
Imports System.Data.SqlClient
Imports System.Text


''' <summary>
''' Holds only Shared members and one nested holder class, so it is used without creating instances.
''' </summary>
Public NotInheritable Class cls_MKSQLDataAccess
    ''' <summary>GetRecords is Used to Get a Value or a set of Values of a SQL Command
    ''' </summary>
    ''' <param name="cnn">Connection to an SQL-Server</param>
    ''' <param name="sSQLCommandString">SQL Command</param>
    ''' <returns>Object(,) a 2-dim. array a(a(,,), Values-Arrays of Columns) of the Fields or Null if Command ist Empty</returns>
    Public Overloads Shared Function GetRecords(ByVal cnn As SqlConnection, ByVal CommandTimeout As Integer, ByVal sSQLCommandString As String) As Object
        Dim iRow As Integer
        Dim iCol As Integer
        ' The placeholder array is thrown away by the ReDim below, because its final size is known
        ' only once the table is loaded.
        Dim paData(0, 0) As Object

        Try
            ' WithSchema is False, so the table gets column names and types but no key
            ' information.
            Using dt As DataTable = getDataTable(cnn, CommandTimeout, False, sSQLCommandString)
                If dt IsNot Nothing Then
                    ' An empty result gives Nothing rather than an empty array, so callers must
                    ' test for Nothing before indexing; a query that returns columns but zero rows
                    ' lands here.
                    If (dt.Columns.Count > 0 And dt.Rows.Count > 0) = False Then
                        Return Nothing
                    End If

                    ' The first index is the column and the second is the row: 3 columns by 2 rows
                    ' gives paData(2, 1), and paData(1, 0) is the second column of the first row.
                    ReDim paData(dt.Columns.Count - 1, dt.Rows.Count - 1)

                    For iRow = 0 To dt.Rows.Count - 1 Step 1
                        For iCol = 0 To dt.Columns.Count - 1 Step 1
                            ' Database NULLs are copied as DBNull.Value, not converted to Nothing.
                            paData(iCol, iRow) = dt.Rows(iRow)(iCol)
                        Next iCol
                    Next iRow

                    Return paData
                Else
                    Return Nothing
                End If
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>GetRecords is Used to Get a Value or a set of Values of a SQL Command
    ''' </summary>
    ''' <param name="DTable">DatatTable as Source</param>
    ''' <returns>Object(,) a 2-dim. array a(a(,,), Values-Arrays of Columns) of the Fields or Null if Command ist Empty</returns>
    Public Overloads Shared Function GetRecords(ByVal DTable As DataTable) As Object
        Dim iRow As Integer
        Dim iCol As Integer
        Dim paData(0, 0) As Object

        Try
            If DTable IsNot Nothing Then
                ' Same shape rule as the connection overload: a table with no rows or no columns
                ' yields Nothing.
                If (DTable.Columns.Count > 0 And DTable.Rows.Count > 0) = False Then
                    Return Nothing
                End If

                ' Column-major layout again, so paData(iCol, iRow) mirrors
                ' DTable.Rows(iRow)(iCol).
                ReDim paData(DTable.Columns.Count - 1, DTable.Rows.Count - 1)

                For iRow = 0 To DTable.Rows.Count - 1 Step 1
                    For iCol = 0 To DTable.Columns.Count - 1 Step 1
                        paData(iCol, iRow) = DTable.Rows(iRow)(iCol)
                    Next iCol
                Next iRow

                Return paData
            Else
                Return Nothing
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>GetRecords is Used to get all or distinct Records of a DataTable from a given column
    ''' </summary>
    ''' <param name="rows">Rows of DataTable</param>
    ''' <param name="sColumnName">Column Name</param>
    ''' <param name="bDistinct">Get distinct in Array (optional).</param>
    ''' <returns>Object(,) a 2-dim. array a(a(,,), Values-Arrays of Columns) of the Fields or Null if Command ist Empty</returns>
    Public Overloads Shared Function GetRecords(ByRef rows() As DataRow, ByVal sColumnName As String, Optional ByVal bDistinct As Boolean = False, Optional ByVal bSkipNull As Boolean = False) As Object()
        ' Keeps the values in the order of the rows passed in, so the first occurrence wins when
        ' bDistinct is set.
        Dim sList As New List(Of Object)
        For Each r As DataRow In rows
            Try
                ' A value is skipped only when bSkipNull is set and cls_MKTypeConverter.isNULL
                ' reports it as null; otherwise nulls are collected like any other value.
                If (bSkipNull AndAlso cls_MKTypeConverter.isNULL(r(sColumnName))) = False Then
                    ' Contains compares with Object.Equals, so a boxed Integer 1 and a boxed Long
                    ' 1 count as different values. Each check scans the whole list, so cost grows
                    ' with the square of the number of distinct values.
                    If (bDistinct AndAlso sList.Contains(r(sColumnName))) = False Then
                        sList.Add(r(sColumnName))
                    End If
                End If
            Catch ex As Exception
                Throw ex
            End Try
        Next r
        ' Unlike the array overloads, no rows gives an empty array, not Nothing. An unknown column
        ' name makes r(sColumnName) throw, and the loop rethrows it.
        Return sList.ToArray
    End Function
    ''' <summary>GetRecords is Used to get all or distinct Records of a DataTable from a given column
    ''' </summary>
    ''' <param name="dt">DataTable</param>
    ''' <param name="sColumnName">Column Name</param>
    ''' <param name="bDistinct">Get distinct in Array (optional).</param>
    ''' <returns>Object(,) a 2-dim. array a(a(,,), Values-Arrays of Columns) of the Fields or Null if Command ist Empty</returns>
    Public Overloads Shared Function GetRecords(ByRef dt As DataTable, ByVal sColumnName As String, Optional ByVal bDistinct As Boolean = False, Optional ByVal bSkipNull As Boolean = False) As Object()
        ' Select() with no filter returns the current rows, so rows marked deleted are left out.
        Return GetRecords(dt.Select(), sColumnName, bDistinct, bSkipNull)
    End Function


    ''' <summary>GetRecords is Used to Get a Value or a set of Values of a SQL Command
    ''' </summary>
    ''' <param name="DReader">DataReader as Source</param>
    ''' <returns>Object(,) a 2-dim. array a(a(,,), Values-Arrays of Columns) of the Fields or Null if Command ist Empty</returns>
    Public Overloads Shared Function GetRecords(ByVal DReader As SqlDataReader) As Object
        Dim iRow As Integer
        Dim iCol As Integer
        Dim paData(0, 0) As Object

        Try
            If DReader IsNot Nothing Then
                ' Reads the reader's current result set into a new table; the reader is advanced
                ' by this and its rows cannot be read again by the caller.
                Dim dt As DataTable = ConvertDataReaderToDataTable(DReader)

                ' The converter always returns a table, so only its shape needs checking here.
                If (dt.Columns.Count > 0 And dt.Rows.Count > 0) = False Then
                    Return Nothing
                End If
                ' Column-major layout, matching the other array-producing overloads.
                ReDim paData(dt.Columns.Count - 1, dt.Rows.Count - 1)
                For iRow = 0 To dt.Rows.Count - 1 Step 1
                    For iCol = 0 To dt.Columns.Count - 1 Step 1
                        paData(iCol, iRow) = dt.Rows(iRow)(iCol)
                    Next iCol
                Next iRow

                Return paData
            Else
                Return Nothing
            End If
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>getDataReader is Used to Get a datareader of results of a SQL Command
    ''' </summary>
    ''' <param name="cnn">Connection to an SQL-Server</param>
    ''' <param name="sSQLCommandString">SQL Command</param>
    ''' <returns>SqlDataReader</returns>
    Public Shared Function getDataReader(ByVal cnn As SqlConnection, ByVal CommandTimeout As Integer, ByVal sSQLCommandString As String) As SqlDataReader
        ' The reader outlives the disposed command; the caller owns it and must close it, and
        ' while it is open the connection cannot run another command unless multiple active result
        ' sets are enabled.
        Dim DReader As SqlDataReader

        Try
            Using sCom As New SqlCommand(sSQLCommandString, cnn)
                sCom.CommandTimeout = CommandTimeout
                ' ExecuteReader needs cnn to be open already.
                DReader = sCom.ExecuteReader
            End Using
            Return DReader
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Fill opens a closed connection for the duration of the load and closes it again, so this
    ''' works with cnn open or closed.
    ''' </summary>
    Public Shared Function getDataTable(ByVal cnn As SqlConnection, ByVal CommandTimeout As Integer, ByVal WithSchema As Boolean, ByVal sSQLCommandString As String) As DataTable
        Dim DTable As DataTable

        Try

            Using sCom As New SqlCommand(sSQLCommandString, cnn)
                sCom.CommandTimeout = CommandTimeout

                Using sDAp As New SqlDataAdapter(sCom)
                    DTable = New DataTable
                    If WithSchema Then
                        ' AddWithKey also loads primary-key and constraint information, which
                        ' later merges or Find calls on the table depend on.
                        sDAp.MissingSchemaAction = MissingSchemaAction.AddWithKey
                    End If

                    sDAp.Fill(DTable)
                End Using
            End Using

            Return DTable
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Goes through the private adapter subclass because the Fill overload that accepts a reader is
    ''' protected.
    ''' </summary>
    Public Shared Function ConvertDataReaderToDataTable(ByVal DReader As SqlDataReader) As DataTable
        Dim DTable As DataTable
        Try
            Using fsda As New DDDataAdapterConverter
                DTable = fsda.FillFromReader(DReader)
                Return DTable
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Runs the statement without a transaction by forwarding Nothing.
    ''' </summary>
    Public Shared Function FireProcedure(ByVal cnn As SqlConnection, ByVal CommandTimeout As Integer, ByVal SQLStatement As String) As Boolean
        Return (FireProcedure(cnn, CommandTimeout, SQLStatement, Nothing))
    End Function
    ''' <summary>
    ''' Returns True on success and rethrows on failure, so it never returns False. ExecuteNonQuery
    ''' requires cnn to be open.
    ''' </summary>
    Public Shared Function FireProcedure(ByVal cnn As SqlConnection, ByVal CommandTimeout As Integer, ByVal SQLStatement As String, ByVal Trans As SqlTransaction) As Boolean
        Try
            Using sCom As New SqlCommand(SQLStatement, cnn)
                sCom.CommandType = CommandType.Text
                sCom.CommandTimeout = CommandTimeout
                sCom.Transaction = Trans
                sCom.ExecuteNonQuery()
            End Using
            Return True
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Fills the caller's table, creating one named after the procedure when ResDataTable is
    ''' Nothing; ByRef lets that new table reach the caller.
    ''' </summary>
    Public Shared Function FireStoredProcedure_ReturnDT(ByVal cnn As SqlConnection, ByVal CommandTimeout As Integer, ByRef ResDataTable As DataTable, ByVal ProcName As String, ByVal Trans As SqlTransaction, ByVal ParamArray Parameter() As Object) As DataTable
        Try
            If ResDataTable Is Nothing Then
                ResDataTable = New DataTable(ProcName)
            End If
            Dim iPara As Integer
            Dim dt As DataTable = ResDataTable
            ' Clear removes old rows but keeps the columns, so reusing a table across calls gives
            ' only the latest result.
            dt.Clear()
            Using sCom As New SqlCommand(ProcName, cnn)
                sCom.CommandType = CommandType.StoredProcedure
                sCom.CommandTimeout = CommandTimeout
                If Trans IsNot Nothing Then
                    sCom.Transaction = Trans
                End If

                ' Queries the server for the procedure's parameters; for SQL Server the first
                ' entry is the return value, which is why assignment starts at index 1.
                SqlCommandBuilder.DeriveParameters(sCom)

                ' Positional mapping: for a procedure with @a and @b, Parameter(0) goes to @a and
                ' Parameter(1) to @b. With Parameter = (5, rv) where rv is the holder, @a = 5 and
                ' @b gets Nothing, because the holder's slot is never sent as a value.
                For iPara = 1 To sCom.Parameters.Count - 1
                    If Parameter.Length > (iPara - 1) AndAlso (TypeOf Parameter(iPara - 1) Is cls_FiredStoredProcedure_ReturnValue) = False Then

                        sCom.Parameters(iPara).Value = Parameter(iPara - 1)
                    Else
                        ' A Nothing value makes SqlClient leave the argument out, so the server
                        ' falls back to the parameter's declared default or raises an error if
                        ' there is none.
                        sCom.Parameters(iPara).Value = Nothing
                    End If
                    ' Every parameter, OUTPUT ones included, is sent as input, so no output values
                    ' are read back here.
                    sCom.Parameters(iPara).Direction = ParameterDirection.Input
                Next iPara

                ' OverwriteChanges lets loaded rows replace matching rows when the table has a
                ' primary key; without one, rows are simply appended.
                Dim sDAp As New SqlDataAdapter(sCom) With {.FillLoadOption = LoadOption.OverwriteChanges}
                sDAp.Fill(dt)
                sDAp.Dispose()

                ' The holder is honoured only as the last argument; one placed earlier just blanks
                ' that parameter and no return value is captured.
                If Parameter.Length > 0 AndAlso TypeOf Parameter(Parameter.Length - 1) Is cls_FiredStoredProcedure_ReturnValue Then
                    Dim Rval As cls_FiredStoredProcedure_ReturnValue = Parameter(Parameter.Length - 1)
                    ' The return value is read after Fill, once the results have been consumed and
                    ' the value has arrived.
                    If sCom.Parameters(0).Direction = ParameterDirection.ReturnValue Then
                        Rval.ValObject = sCom.Parameters(0).Value
                    End If
                End If

                Return dt
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>
    ''' Same flow as the DataTable variant, but each result set of the procedure becomes its own
    ''' table in the DataSet.
    ''' </summary>
    Public Shared Function FireStoredProcedure_ReturnDS(ByVal cnn As SqlConnection, ByVal CommandTimeout As Integer, ByRef ResDataSet As DataSet, ByVal ProcName As String, ByVal Trans As SqlTransaction, ByVal ParamArray Parameter() As Object) As DataSet
        Try
            If ResDataSet Is Nothing Then
                ResDataSet = New DataSet(ProcName)
            End If
            Dim iPara As Integer
            ' The DataSet is not cleared, so on reuse new rows join those already there except
            ' where primary keys let them overwrite.
            Dim ds As DataSet = ResDataSet
            Using sCom As New SqlCommand(ProcName, cnn)
                sCom.CommandType = CommandType.StoredProcedure
                sCom.CommandTimeout = CommandTimeout
                If Trans IsNot Nothing Then
                    sCom.Transaction = Trans
                End If

                SqlCommandBuilder.DeriveParameters(sCom)

                For iPara = 1 To sCom.Parameters.Count - 1
                    If Parameter.Length > (iPara - 1) AndAlso (TypeOf Parameter(iPara - 1) Is cls_FiredStoredProcedure_ReturnValue) = False Then

                        sCom.Parameters(iPara).Value = Parameter(iPara - 1)
                    Else
                        sCom.Parameters(iPara).Value = Nothing
                    End If
                    sCom.Parameters(iPara).Direction = ParameterDirection.Input
                Next iPara

                Using sDAp As New SqlDataAdapter(sCom)
                    sDAp.FillLoadOption = LoadOption.OverwriteChanges
                    ' Fill names the tables it creates Table, Table1 and so on, in result-set
                    ' order.
                    sDAp.Fill(ds)
                End Using

                If Parameter.Length > 0 AndAlso TypeOf Parameter(Parameter.Length - 1) Is cls_FiredStoredProcedure_ReturnValue Then
                    Dim Rval As cls_FiredStoredProcedure_ReturnValue = Parameter(Parameter.Length - 1)
                    If sCom.Parameters(0).Direction = ParameterDirection.ReturnValue Then
                        Rval.ValObject = sCom.Parameters(0).Value
                    End If
                End If

                Return ds
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Passed as the last ParamArray element to receive the procedure's return value; because it is
    ''' a reference type, the caller sees the ValObject written inside the method.
    ''' </summary>
    Public Class cls_FiredStoredProcedure_ReturnValue
        Public Property ValObject As Object
    End Class
    Public Shared Function FireStoredProcedure(ByVal cnn As SqlConnection, ByVal CommandTimeout As Integer, ByVal ProcName As String, ByVal ParamArray Parameter() As Object) As Boolean
        ' The cast gives Nothing the type SqlTransaction, so the call binds to the transaction
        ' overload and Parameter is passed on as the array rather than wrapped as one more
        ' element.
        Return (FireStoredProcedure(cnn, CommandTimeout, ProcName, DirectCast(Nothing, SqlTransaction), Parameter))
    End Function
    ''' <summary>
    ''' Same parameter mapping as the fill methods, but the procedure runs with ExecuteNonQuery,
    ''' which needs cnn open. The method returns True or throws.
    ''' </summary>
    Public Shared Function FireStoredProcedure(ByVal cnn As SqlConnection, ByVal CommandTimeout As Integer, ByVal ProcName As String, ByVal Trans As SqlTransaction, ByVal ParamArray Parameter() As Object) As Boolean
        Try
            Dim iPara As Integer
            Using sCom As New SqlCommand(ProcName, cnn)
                sCom.CommandType = CommandType.StoredProcedure
                sCom.CommandTimeout = CommandTimeout
                If Trans IsNot Nothing Then
                    sCom.Transaction = Trans
                End If

                SqlCommandBuilder.DeriveParameters(sCom)

                For iPara = 1 To sCom.Parameters.Count - 1
                    If Parameter.Length > (iPara - 1) AndAlso (TypeOf Parameter(iPara - 1) Is cls_FiredStoredProcedure_ReturnValue) = False Then

                        sCom.Parameters(iPara).Value = Parameter(iPara - 1)
                    Else
                        sCom.Parameters(iPara).Value = Nothing
                    End If
                    sCom.Parameters(iPara).Direction = ParameterDirection.Input
                Next iPara

                sCom.ExecuteNonQuery()
                If Parameter.Length > 0 AndAlso TypeOf Parameter(Parameter.Length - 1) Is cls_FiredStoredProcedure_ReturnValue Then
                    Dim Rval As cls_FiredStoredProcedure_ReturnValue = Parameter(Parameter.Length - 1)
                    If sCom.Parameters(0).Direction = ParameterDirection.ReturnValue Then
                        ' With ExecuteNonQuery there is no reader left to drain, so the return
                        ' value is available right after execution.
                        Rval.ValObject = sCom.Parameters(0).Value
                    End If

                End If
                Return True
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function

    ''' <summary>getScalarValue is Used to Get a one scalar value of a SQL Statement
    ''' </summary>
    ''' <param name="cnn">Connection to an SQL-Server</param>
    ''' <param name="SQLStatement">SQL Statement</param>
    ''' <param name="transaction">Transaction Object to handle with ( optional - leave empty for auto commit )</param>
    ''' <returns>Object</returns>
    Public Shared Function getScalarValue(ByVal cnn As SqlConnection, ByVal CommandTimeout As Integer, ByVal SQLStatement As String, Optional ByVal transaction As SqlTransaction = Nothing) As Object
        Try
            Using sCom As New SqlCommand(SQLStatement, cnn)
                sCom.CommandType = CommandType.Text
                sCom.CommandTimeout = CommandTimeout
                If transaction IsNot Nothing Then
                    sCom.Transaction = transaction
                End If
                Return sCom.ExecuteScalar
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>getScalarValue is Used to Get a one scalar value of a SQL Statement
    ''' </summary>
    ''' <param name="cnn">Connection to an SQL-Server</param>
    ''' <param name="trn">Transaction Object to handle with</param>
    ''' <param name="SQLStatement">SQL Statement</param>
    ''' <returns>Object</returns>
    Public Shared Function getScalarValue(ByVal cnn As SqlConnection, ByVal trn As SqlTransaction, ByVal CommandTimeout As Integer, ByVal SQLStatement As String) As Object
        Try

            Using sCom As New SqlCommand(SQLStatement, cnn)
                sCom.CommandType = CommandType.Text
                sCom.CommandTimeout = CommandTimeout
                sCom.Transaction = trn
                Return sCom.ExecuteScalar
            End Using
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>AddRecord_TextOnly is Used to Create the String of the Insert SQL Statement</summary>
    ''' <param name="sDomain">Domain</param>
    ''' <returns>String</returns>
    Public Shared Function AddRecord_TextOnly(ByVal sDomain As String, ByVal ParamArray paFieldAdds() As Object) As String
        Dim i As Integer
        Dim sSQLFieldsInsert As New StringBuilder
        Dim sSQLValuesInsert As New StringBuilder
        Try

            ' Steps by two over name/value pairs. An odd count makes paFieldAdds(i + 1) run past
            ' the end and throw, and an empty array yields empty column and value lists.
            For i = LBound(paFieldAdds, 1) To UBound(paFieldAdds, 1) Step 2
                sSQLFieldsInsert = sSQLFieldsInsert.Append("," & "[" & paFieldAdds(i) & "]")
                sSQLValuesInsert = sSQLValuesInsert.Append("," & cls_MKTypeConverter.getSQLFormat(paFieldAdds(i + 1)))
            Next i
            ' Mid(..., 2) drops the leading comma that each Append adds before every item.
            Return "INSERT INTO [" & sDomain & "] (" & Mid(sSQLFieldsInsert.ToString, 2) & ") VALUES (" & Mid(sSQLValuesInsert.ToString, 2) & ")"
        Catch ex As Exception
            Throw ex
        End Try
    End Function
    ''' <summary>
    ''' Compares lower-cased names, so "ID" matches a column named "Id"; a Nothing table or name
    ''' gives False rather than an exception.
    ''' </summary>
    Public Shared Function HasColumn(ByVal Table As DataTable, ByVal ColumnName As String) As Boolean
        If Table Is Nothing OrElse ColumnName Is Nothing Then Return False
        Dim cols As New StringCollection
        For Each col As DataColumn In Table.Columns
            cols.Add(col.ColumnName.ToLowerInvariant)
        Next col
        Return cols.Contains(ColumnName.ToLowerInvariant)
    End Function
    ''' <summary>
    ''' Checks against the row's owning table, so the answer is the same for every row of that
    ''' table.
    ''' </summary>
    Public Shared Function HasColumn(ByVal Row As DataRow, ByVal ColumnName As String) As Boolean
        If Row Is Nothing OrElse ColumnName Is Nothing Then Return False
        Return HasColumn(Row.Table, ColumnName)
    End Function
    ''' <summary>
    ''' Matches table names without regard to case, as HasColumn does for columns; a Nothing DataSet
    ''' or name gives False.
    ''' </summary>
    Public Shared Function HasTable(ByVal DS As DataSet, ByVal TableName As String) As Boolean
        If DS Is Nothing OrElse TableName Is Nothing Then Return False
        Dim tbs As New StringCollection
        For Each t As DataTable In DS.Tables()
            tbs.Add(t.TableName.ToLowerInvariant)
        Next t
        Return tbs.Contains(TableName.ToLowerInvariant)
    End Function

    ''' <summary>
    ''' Subclasses DbDataAdapter only to reach the protected Fill(DataTable, IDataReader); it needs
    ''' no commands of its own.
    ''' </summary>
    Private Class DDDataAdapterConverter
        Inherits DbDataAdapter

        Public Function FillFromReader(ByVal dr As IDataReader) As DataTable

            Dim dtOutput As DataTable = New DataTable

            Try
                ' Loads the reader's current result set into the fresh table, creating its columns
                ' from the reader's schema.
                MyBase.Fill(dtOutput, dr)
                Return dtOutput
            Catch ex As Exception
                Throw ex
            End Try

        End Function
    End Class
End Class
