Imports System.Data.SQLite
Imports System.Runtime.InteropServices
Imports FenlaRia.cls_MKTypeConverter

''' <summary>
''' Static SQLite helpers. Each command opens cnn only if it is not already open, and closes it
''' afterwards only in that case. A connection the caller holds open, for example for a transaction,
''' therefore stays open.
''' </summary>
Public Class cls_MKSQLiteDataAccess

    ''' <summary>
    ''' Process-wide switch. When it is True, errors appear in a modal message box before being
    ''' rethrown or swallowed, which blocks the calling thread until the box is dismissed.
    ''' </summary>
    Public Shared ShowErrorMessages As Boolean = False
    ''' <summary>
    ''' Erstellt eine neue SQLite Verbindung
    ''' </summary>
    ''' <param name="path">Pfad zur SQLite Datenbank</param>
    Public Shared Function CreateConnection(path As String) As SQLiteConnection
        ' The connection is returned closed, and the caller owns its disposal.
        Dim cnnsb As New SQLiteConnectionStringBuilder
        cnnsb.DataSource = path
        Return New SQLiteConnection(cnnsb.ConnectionString)
    End Function
    ''' <summary>
    ''' Stellt eine Verbindung zur Datenbank her
    ''' </summary>
    ''' <returns>true=Verbindung Erfolgreich hergestellt</returns>
    ''' <exception cref="Exception">doppel-öffnen nicht möglich!</exception>
    ''' <remarks></remarks>
    Public Shared Function OpenConnection(ByRef cnn As SQLiteConnection) As Boolean
        'Prüfen ob bereits geöffnet
        If cnn.State <> ConnectionState.Open Then
            ' True means this call opened the connection, and the helpers close it only in that
            ' case. An already open connection gives False.
            Try
                'öffnen
                cnn.Open()
                Return True
            Catch ex As Exception
                ' The message box does not replace the exception; the caller still receives it.
                If ShowErrorMessages Then MsgBox(ex.Message, MsgBoxStyle.Exclamation, "ERROR")
                Throw ex
            End Try
        Else
            'falsche Eigenschaft
            Return False
        End If
    End Function
    ''' <summary>
    ''' Beendet die DB-Verbindung
    ''' </summary>
    ''' <returns>true=Verbindung getrennt</returns>
    ''' <exception cref="Exception">Doppel-trennen nicht möglich!</exception>
    ''' <remarks></remarks>
    Public Shared Function CloseConnection(ByRef cnn As SQLiteConnection) As Boolean
        'Prüfen ob geschlossen
        If cnn.State <> ConnectionState.Closed Then
            ' True only when this call closed the connection; an already closed one gives False.
            Try
                'schließen
                cnn.Close()
                Return True
            Catch ex As Exception
                If ShowErrorMessages Then MsgBox(ex.Message, MsgBoxStyle.Exclamation, "ERROR")
                Throw ex
            End Try
        Else
            'falsche Eigenschaft
            Return False
        End If
    End Function
    ''' <summary>
    ''' Führt eine SQL-Anweisung ohne Rückgabewert aus
    ''' </summary>
    ''' <param name="CommandTimeout">Maximale Laufzeit des Befehls</param>
    ''' <param name="SQLStatement">SQL-Anweisung</param>
    ''' <param name="Trans">Transaktion</param>
    ''' <returns>true=Anweisung erfolgreich ausgeführt</returns>
    ''' <exception cref="Exception">Fehler bei den Übergabeparametern / Datenbankfehler</exception>
    ''' <remarks></remarks>
    Public Shared Function FireProcedure(cnn As SQLiteConnection, CommandTimeout As Integer, SQLStatement As String, Optional ByRef Trans As SQLiteTransaction = Nothing) As Boolean
        ' The open flag records whether this call opened cnn, and the Finally block closes the
        ' connection only then. Trans must belong to cnn.
        Dim open As Boolean = OpenConnection(cnn)
        Try
            Using cmd As New SQLiteCommand(SQLStatement, cnn)
                cmd.CommandType = CommandType.Text
                cmd.CommandTimeout = CommandTimeout
                'Transaction an den Befehl übergeben
                cmd.Transaction = Trans
                'Befehl Ausführen
                cmd.ExecuteNonQuery()
            End Using
            ' Failure always arrives as an exception, never as False.
            Return True
        Catch ex As Exception
            If ShowErrorMessages Then MsgBox(ex.Message, MsgBoxStyle.Exclamation, "ERROR")
            Throw ex
        Finally
            If open Then CloseConnection(cnn)
        End Try
    End Function
    ''' <summary>
    ''' Führt eine SQL-Anweisung aus und gibt ein Datatable zurück
    ''' </summary>
    ''' <param name="CommandTimeout">Maximale Laufzeit des Befehls</param>
    ''' <param name="WithSchema">true=Spaltenüberschriften werden generiert</param>
    ''' <param name="sSQLCommandString">SQL-Anweisung</param>
    ''' <param name="dt">Datentabelle</param>
    ''' <param name="tran">Transaktion</param>
    ''' <returns>Das Datatable</returns>
    ''' <exception cref="Exception">Fehler bei den Übergabeparametern / Datenbankfehler</exception>
    ''' <remarks></remarks>
    Public Shared Function FireProcedureReturnDT(cnn As SQLiteConnection, CommandTimeout As Integer, WithSchema As Boolean, sSQLCommandString As String, Optional ByRef dt As DataTable = Nothing, Optional ByRef tran As SQLiteTransaction = Nothing) As DataTable
        ' A table passed in is filled further, not cleared, so its existing rows stay.
        If dt Is Nothing Then dt = New DataTable
        Dim open As Boolean = OpenConnection(cnn)
        Try
            Using cmd As New SQLiteCommand(sSQLCommandString, cnn, tran)
                cmd.CommandTimeout = CommandTimeout
                Using da As New SQLiteDataAdapter(cmd)
                    If WithSchema Then
                        ' Columns are created either way. AddWithKey also loads the primary key,
                        ' so a row whose key is already in dt replaces the existing row instead of
                        ' being appended.
                        da.MissingSchemaAction = MissingSchemaAction.AddWithKey
                    End If
                    da.Fill(dt)
                End Using
            End Using
            Return dt
        Catch ex As Exception
            If ShowErrorMessages Then MsgBox(ex.Message, MsgBoxStyle.Exclamation, "ERROR")
            Throw ex
        Finally
            If open Then CloseConnection(cnn)
        End Try
    End Function
    ''' <summary>
    ''' Führt eine SQL-Anweisung mit Einzeiligen Rückgabewert aus
    ''' </summary>
    ''' <param name="CommandTimeout">Maximale Laufzeit des Befehls</param>
    ''' <param name="SQLStatement">SQL-Anweisung</param>
    ''' <param name="transaction">Transaktion mit der der Befehl ausgeführt werden soll</param>
    ''' <returns>Den Rückgabewert der Abfrage</returns>
    ''' <exception cref="Exception">Fehler bei den Übergabeparametern / Datenbankfehler</exception>
    ''' <remarks></remarks>
    Public Shared Function FireProcedureReturnScalar(cnn As SQLiteConnection, CommandTimeout As Integer, SQLStatement As String, Optional ByVal transaction As SQLiteTransaction = Nothing) As Object
        ' Unlike FireProcedure, errors are not thrown here. Nothing is returned instead, and
        ' Nothing is also the result when the query yields no row. A NULL value comes back as
        ' DBNull.
        Dim open As Boolean = OpenConnection(cnn)
        Try
            Using cmd As New SQLiteCommand(SQLStatement, cnn)
                cmd.CommandType = CommandType.Text
                cmd.CommandTimeout = CommandTimeout
                If Not transaction Is Nothing Then
                    cmd.Transaction = transaction
                End If
                Return cmd.ExecuteScalar
            End Using
        Catch ex As Exception
            If ShowErrorMessages Then MsgBox(ex.Message, MsgBoxStyle.Exclamation, "ERROR")
            Return Nothing
        Finally
            If open Then CloseConnection(cnn)
        End Try
    End Function
    ''' <summary>
    ''' Liest eine Einstellungsvariable aus der Datenbank aus
    ''' </summary>
    ''' <param name="CommandTimeout">Maximale Laufzeit der Abfrage</param>
    ''' <param name="SettingName">Name der Einstellungsvariable</param>
    ''' <param name="transaction">Transaktion mit der der Befehl ausgeführt werden soll</param>
    ''' <param name="SettingTableName">Datenbanktabelle</param>
    ''' <returns>Den Wert der Einstellungsvariable</returns>
    ''' <remarks></remarks>
    Public Shared Function GetSetting(cnn As SQLiteConnection, CommandTimeout As Integer, SettingName As String, Optional transaction As SQLiteTransaction = Nothing, Optional SettingTableName As String = "tbl_Settings") As Object
        ' Table names cannot be bound as parameters, so SettingTableName goes into the text while
        ' the key is bound as @p0. A result of Nothing means either a missing key or an error.
        Dim SQLCMD As String = "SELECT Value FROM " & SettingTableName & " WHERE Key = @p0"
        Return FireParameterizedScalar(cnn, CommandTimeout, SQLCMD, transaction, False, SettingName)
    End Function
    Private Shared Function FireParameterizedScalar(cnn As SQLiteConnection, CommandTimeout As Integer, SQLStatement As String, transaction As SQLiteTransaction, ThrowErrors As Boolean, ParamArray values() As Object) As Object
        Dim open As Boolean = OpenConnection(cnn)
        Try
            Using cmd As New SQLiteCommand(SQLStatement, cnn)
                cmd.CommandType = CommandType.Text
                cmd.CommandTimeout = CommandTimeout
                If Not transaction Is Nothing Then
                    cmd.Transaction = transaction
                End If
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i.ToString(), If(values(i), DBNull.Value))
                Next
                Return cmd.ExecuteScalar
            End Using
        Catch ex As Exception
            If ShowErrorMessages Then MsgBox(ex.Message, MsgBoxStyle.Exclamation, "ERROR")
            If ThrowErrors Then Throw
            Return Nothing
        Finally
            If open Then CloseConnection(cnn)
        End Try
    End Function
    ''' <summary>
    ''' Setzt eine Einstellungsvariable auf einen neuen Wert
    ''' </summary>
    ''' <param name="CommandTimeout">Maximale Laufzeit der Abfrage</param>
    ''' <param name="SettingName">Name der Einstellungsvariable</param>
    ''' <param name="SettingValue">Wert der Einstellungsvariable</param>
    ''' <param name="transaction">Transaktion mit der der Befehl ausgeführt werden soll</param>
    ''' <param name="SettingTableName">Datenbanktabelle</param>
    ''' <remarks></remarks>
    Public Shared Sub SetSetting(cnn As SQLiteConnection, CommandTimeout As Integer, SettingName As String, SettingValue As Object, Optional transaction As SQLiteTransaction = Nothing, Optional SettingTableName As String = "tbl_Settings")
        Dim tbl_Setting_ID As Integer = NZ(Of Integer)(FireParameterizedScalar(cnn, CommandTimeout, "SELECT id_Settings FROM " & SettingTableName & " WHERE Key = @p0 LIMIT 1", transaction, True, SettingName), 0)
        ' An id of 0, whether from no row or from NULL, counts as a missing key and leads to an
        ' INSERT. Any other id is updated in place, with the value passed first for @p0 and the id
        ' second for @p1. The lookup and the write are separate statements, and only a passed
        ' transaction keeps them together.
        If tbl_Setting_ID = 0 Then
            'Key noch nicht vorhanden
            FireParameterizedScalar(cnn, CommandTimeout, "INSERT INTO " & SettingTableName & " (Key, Value) VALUES (@p0, @p1)", transaction, True, SettingName, SettingValue)
        Else
            'Key vorhanden - Wert updaten
            FireParameterizedScalar(cnn, CommandTimeout, "UPDATE " & SettingTableName & " SET Value = @p0 WHERE id_Settings = @p1", transaction, True, SettingValue, tbl_Setting_ID)
        End If
    End Sub
    ''' <summary>
    ''' Setzt ein paar Profile um SQLite schneller bzw. zusätzliche Funktionen auszuführen
    ''' </summary>
    ''' <param name="cnn">SQLiteConnection</param>
    Public Shared Sub EnableHighPerformance(cnn As SQLiteConnection)
        'Hochperformance einschalten
        Using cmd As New SQLiteCommand("PRAGMA synchronous=OFF", cnn)
            cmd.ExecuteNonQuery()
            cmd.CommandText = "PRAGMA count_changes=OFF"
            cmd.ExecuteNonQuery()
            ' With the rollback journal held in memory, a crash or power loss during a write can leave
            ' the database file corrupt.
            cmd.CommandText = "PRAGMA journal_mode=MEMORY"
            cmd.ExecuteNonQuery()
            cmd.CommandText = "PRAGMA temp_store=MEMORY"
            cmd.ExecuteNonQuery()
        End Using
    End Sub
End Class
