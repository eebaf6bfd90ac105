' Wraps SQL Server login, user, role and catalog administration in shared helpers that return
' Boolean, Object, String or Int64. Most of them build a T-SQL string and pass it with the
' caller's connection to FireProcedure, FireStoredProcedure or getScalarValue from the imported
' data-access class. Any exception is swallowed and turned into False, Nothing, an empty string or
' 0. The GUI helpers collect input through getGenericLogin, which shows frm_MKGenericLogin, and
' then hand it to the command helpers. The object and identity checks go through
' getSQLObjectProperty or getSQLColumnProperty, and no state is kept between calls.
Imports FenlaRia.cls_MKSQLDataAccess
Imports FenlaRia.cls_MKTypeConverter

''' <summary>
''' Has only Shared members, so callers use it without an instance, and NotInheritable stops anyone
''' from deriving from it.
''' </summary>
Public NotInheritable Class cls_MKSQLDB

#Region "Securitychecks"
    ''' <summary>
    ''' sp_setapprole activates the application role for the connection's session. FireProcedure's
    ''' result is returned unchanged, and an exception while building or running the command gives
    ''' False.
    ''' </summary>
    Public Shared Function setAppRole(cnn As SqlClient.SqlConnection, RoleName As String, Password As String) As Boolean
        Try
            Dim SQLCMD As String = "EXEC sp_setapprole " & getSQLParameter(RoleName, Password, "none")
            Return FireProcedure(cnn, 0, SQLCMD)
        Catch
            Return False
        End Try
    End Function
    ''' <summary>
    ''' A backslash marks a Windows account or group such as DOMAIN\Staff, which goes to
    ''' sp_grantlogin and ignores Password. Any other name is a SQL login that needs a Password. If
    ''' Password is Nothing, no branch returns, so the function reaches its end and gives the
    ''' Boolean default, False, without running anything.
    ''' </summary>
    Public Shared Function AddServerLogin(cnn As SqlClient.SqlConnection, Loginname As String, Password As String) As Boolean
        Try
            If Not IsNothing(Loginname) Then
                Dim SQLCMD As String
                If Loginname.Contains("\") Then
                    'Es handelt sich um einen Login über eine Gruppe
                    SQLCMD = "EXEC sp_grantlogin " & getSQLFormat(Loginname)
                    Return FireProcedure(cnn, 0, SQLCMD)
                Else
                    If Not IsNothing(Password) Then
                        'Es handelt sich um eine normale Server-Anmeldung
                        SQLCMD = "EXEC sp_addlogin " & getSQLParameter(Loginname, Password)
                        Return FireProcedure(cnn, 0, SQLCMD)
                    End If
                End If
            Else
                Return False
            End If
        Catch
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Uses the same backslash rule as AddServerLogin, so a DOMAIN\name login is revoked with
    ''' sp_revokelogin and any other name is dropped with sp_droplogin.
    ''' </summary>
    Public Shared Function DeleteServerLogin(cnn As SqlClient.SqlConnection, Loginname As String) As Boolean
        Try
            If Not IsNothing(Loginname) Then
                Dim SQLCMD As String
                If Loginname.Contains("\") Then
                    'Es handelt sich um einen Login über eine Gruppe
                    SQLCMD = "EXEC sp_revokelogin " & getSQLFormat(Loginname)
                    Return FireProcedure(cnn, 0, SQLCMD)
                Else
                    'Es handelt sich um eine normale Server-Anmeldung
                    SQLCMD = "EXEC sp_droplogin " & getSQLFormat(Loginname)
                    Return FireProcedure(cnn, 0, SQLCMD)
                End If
            Else
                Return False
            End If
        Catch
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Every one of the eight fixed server roles is either added or dropped, in a fixed order,
    ''' according to its flag. For example, sysadmin=True with all other flags False sends one
    ''' sp_addsrvrolemember and seven sp_dropsrvrolemember calls.
    ''' </summary>
    Public Shared Function SetServerroleMembership(cnn As SqlClient.SqlConnection, Loginname As String, sysadmin As Boolean, setupadmin As Boolean, serveradmin As Boolean, securityadmin As Boolean, processadmin As Boolean, diskadmin As Boolean, dbcreator As Boolean, bulkadmin As Boolean) As Boolean
        Try
            If Not IsNothing(Loginname) Then
                Dim SQLCMD As String
                If sysadmin Then
                    SQLCMD = "EXEC sp_addsrvrolemember " & getSQLParameter(Loginname, "sysadmin")
                Else
                    SQLCMD = "EXEC sp_dropsrvrolemember " & getSQLParameter(Loginname, "sysadmin")
                End If
                ' The FireProcedure result is discarded here and after each later role, so one
                ' failed call doesn't stop the sequence. An exception, however, skips the
                ' remaining roles and returns False, while the changes already made stay in place.
                FireProcedure(cnn, 0, SQLCMD)
                If setupadmin Then
                    SQLCMD = "EXEC sp_addsrvrolemember " & getSQLParameter(Loginname, "setupadmin")
                Else
                    SQLCMD = "EXEC sp_dropsrvrolemember " & getSQLParameter(Loginname, "setupadmin")
                End If
                FireProcedure(cnn, 0, SQLCMD)
                If serveradmin Then
                    SQLCMD = "EXEC sp_addsrvrolemember " & getSQLParameter(Loginname, "serveradmin")
                Else
                    SQLCMD = "EXEC sp_dropsrvrolemember " & getSQLParameter(Loginname, "serveradmin")
                End If
                FireProcedure(cnn, 0, SQLCMD)
                If securityadmin Then
                    SQLCMD = "EXEC sp_addsrvrolemember " & getSQLParameter(Loginname, "securityadmin")
                Else
                    SQLCMD = "EXEC sp_dropsrvrolemember " & getSQLParameter(Loginname, "securityadmin")
                End If
                FireProcedure(cnn, 0, SQLCMD)
                If processadmin Then
                    SQLCMD = "EXEC sp_addsrvrolemember " & getSQLParameter(Loginname, "processadmin")
                Else
                    SQLCMD = "EXEC sp_dropsrvrolemember " & getSQLParameter(Loginname, "processadmin")
                End If
                FireProcedure(cnn, 0, SQLCMD)
                If diskadmin Then
                    SQLCMD = "EXEC sp_addsrvrolemember " & getSQLParameter(Loginname, "diskadmin")
                Else
                    SQLCMD = "EXEC sp_dropsrvrolemember " & getSQLParameter(Loginname, "diskadmin")
                End If
                FireProcedure(cnn, 0, SQLCMD)
                If dbcreator Then
                    SQLCMD = "EXEC sp_addsrvrolemember " & getSQLParameter(Loginname, "dbcreator")
                Else
                    SQLCMD = "EXEC sp_dropsrvrolemember " & getSQLParameter(Loginname, "dbcreator")
                End If
                FireProcedure(cnn, 0, SQLCMD)
                If bulkadmin Then
                    SQLCMD = "EXEC sp_addsrvrolemember " & getSQLParameter(Loginname, "bulkadmin")
                Else
                    SQLCMD = "EXEC sp_dropsrvrolemember " & getSQLParameter(Loginname, "bulkadmin")
                End If
                FireProcedure(cnn, 0, SQLCMD)
                ' True only means Loginname was not Nothing and no exception escaped. It doesn't
                ' confirm that each role change succeeded.
                Return True
            Else
                Return False
            End If
        Catch
            Return False
        End Try
    End Function
    ''' <summary>
    ''' sp_grantdbaccess creates the database user UserName for Loginname. The role is added only
    ''' after that grant returned True, because the user must exist before it can join a role. If
    ''' the role step fails, the user stays created and False comes back.
    ''' </summary>
    Public Shared Function AddDbUser(cnn As SqlClient.SqlConnection, Loginname As String, UserName As String, Optional Rolemembership As String = "") As Boolean
        Try
            If Not IsNothing(Loginname) Then
                If Not IsNothing(UserName) Then
                    'Es handelt sich um einen gültigen Login
                    Dim SQLCMD As String = "EXEC sp_grantdbaccess " & getSQLParameter(Loginname, UserName)
                    If FireProcedure(cnn, 0, SQLCMD) Then
                        If NZ(Rolemembership, "") <> "" Then
                            ' The argument order is role then member, matching sp_addrolemember.
                            SQLCMD = "EXEC sp_addrolemember " & getSQLParameter(Rolemembership, UserName)
                            Return FireProcedure(cnn, 0, SQLCMD)
                        Else
                            Return True
                        End If
                    Else
                        Return False
                    End If
                Else
                    Return False
                End If
            Else
                Return False
            End If
        Catch
            Return False
        End Try
    End Function
    Public Shared Function DeleteDbUser(cnn As SqlClient.SqlConnection, UserName As String) As Boolean
        Try
            If Not IsNothing(UserName) Then
                ' sp_revokedbaccess removes the database user by its user name, not its login
                ' name.
                Dim SQLCMD As String = "EXEC sp_revokedbaccess " & getSQLFormat(UserName)
                Return FireProcedure(cnn, 0, SQLCMD)
            Else
                Return False
            End If
        Catch
            Return False
        End Try
    End Function
    ''' <summary>
    ''' IS_SRVROLEMEMBER checks the login of this connection and gives 1, 0 or NULL. Convert.ToInt32
    ''' turns Nothing into 0 and throws on DBNull, and both cases end as False.
    ''' </summary>
    Public Shared Function CheckSysadmin(cnn As SqlClient.SqlConnection) As Boolean
        Try
            Dim SQLCMD As String = "SELECT is_srvrolemember('sysadmin') AS isMember"
            Return Convert.ToInt32(getScalarValue(cnn, 0, SQLCMD)) <> 0
        Catch
            Return False
        End Try
    End Function
    Public Shared Function CheckBulkadmin(cnn As SqlClient.SqlConnection) As Boolean
        Try
            Dim SQLCMD As String = "SELECT is_srvrolemember('bulkadmin') AS isMember"
            Return Convert.ToInt32(getScalarValue(cnn, 0, SQLCMD)) <> 0
        Catch
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Reads the flag column of the sysusers row with this name in the connection's current
    ''' database. If getScalarValue hands back Nothing, Convert.ToInt32 yields 0, so the result is
    ''' False. isNTUser and isNTGroup follow the same pattern with other columns.
    ''' </summary>
    Public Shared Function isSQLUser(cnn As SqlClient.SqlConnection, DbUserName As String) As Boolean
        Try
            Dim SQLCMD As String = "SELECT issqluser FROM sysusers WHERE name = " & getSQLFormat(DbUserName)
            Return Convert.ToInt32(getScalarValue(cnn, 0, SQLCMD)) <> 0
        Catch
            Return False
        End Try
    End Function
    Public Shared Function isNTUser(cnn As SqlClient.SqlConnection, DbUserName As String) As Boolean
        Try
            Dim SQLCMD As String = "SELECT isntuser FROM sysusers WHERE name = " & getSQLFormat(DbUserName)
            Return Convert.ToInt32(getScalarValue(cnn, 0, SQLCMD)) <> 0
        Catch
            Return False
        End Try
    End Function
    Public Shared Function isNTGroup(cnn As SqlClient.SqlConnection, DbUserName As String) As Boolean
        Try
            Dim SQLCMD As String = "SELECT isntgroup FROM sysusers WHERE name = " & getSQLFormat(DbUserName)
            Return Convert.ToInt32(getScalarValue(cnn, 0, SQLCMD)) <> 0
        Catch
            Return False
        End Try
    End Function
    Public Shared Function isRoleMember(cnn As SqlClient.SqlConnection, DbUserName As String, RoleName As String) As Boolean
        Try
            ' Joins the role's sysusers row to sysmembers and matches the member through USER_ID.
            ' Only direct membership is seen, because a user who belongs through a nested role has
            ' no row here. The vbTab pieces only separate SQL tokens.
            Dim SQLCMD As String = "SELECT " & vbTab &
                "CASE " & vbTab &
                "WHEN SM.memberuid IS NULL THEN 0 " & vbTab & vbTab & vbTab &
                "          ELSE 1          END AS isRoleMember FROM " & vbTab &
                "  sysusers AS SU          INNER JOIN sysmembers AS SM ON SU.uid = SM.groupuid WHERE " & vbTab &
                "  (SU.name = " & getSQLFormat(RoleName) & ") AND          (SM.memberuid = USER_ID(" & getSQLFormat(DbUserName) & "))"
            ' With no membership the query returns no row rather than a 0. The 0 passed as the
            ' second argument to NZ is what makes that case False.
            Return NZ(Of Integer)(getScalarValue(cnn, 0, SQLCMD), 0) <> 0
        Catch
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Asks for a user and a password in frm_MKGenericLogin; True and the entered values on OK.
    ''' </summary>
    Public Shared Function getGenericLogin(Caption As String, UserCaption As String, PwdCaption As String, EnableUserEdit As Boolean, ByRef UserName As String, ByRef UserPwd As String) As Boolean
        Try
            ' Using disposes the form however the method exits, including the early Return on
            ' cancel.
            Using frm As New frm_MKGenericLogin
                frm.Text = Caption
                frm.lbl_User.Text = UserCaption
                frm.lbl_Pass.Text = PwdCaption
                frm.txb_User.Text = UserName
                frm.txb_User.Enabled = EnableUserEdit
                ' Setting DialogResult on both buttons makes a click close the modal dialog with
                ' that result, which ShowDialog then returns.
                frm.btn_OK.DialogResult = DialogResult.OK
                frm.btn_Cancel.DialogResult = DialogResult.Cancel
                ' Cancel, or any other close without OK, returns before the ByRef arguments are
                ' written, so the caller's UserName and UserPwd keep their previous values.
                If frm.ShowDialog() <> DialogResult.OK Then Return False
                UserName = frm.txb_User.Text
                UserPwd = frm.txb_Pass.Text
                Return True
            End Using
        Catch
            Return False
        End Try
    End Function
    Public Shared Function ChangeCurrentUserPassword(cnn As SqlClient.SqlConnection) As Boolean
        Try
            ' Takes the login from the User ID in the connection string. Under integrated security
            ' that is an empty string, so the dialog shows an empty login.
            Return ChangeUserPassword(cnn, New SqlClient.SqlConnectionStringBuilder(cnn.ConnectionString).UserID)
        Catch
            Return False
        End Try
    End Function
    Public Shared Function ChangeUserPassword(cnn As SqlClient.SqlConnection, LoginName As String) As Boolean
        Dim Password As String = ""
        Try
            ' The user box is disabled, so LoginName is shown but cannot be changed. The password
            ' box supplies the new password.
            If Not getGenericLogin("Change password", "Login:", "New password:", False, LoginName, Password) Then Return False
            ' The arguments follow sp_password's order of old password, new password, login, with
            ' the old password sent as DBNull.
            Return FireStoredProcedure(cnn, 0, "sp_password", DBNull.Value, Password, LoginName)
        Catch
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Asks for the new database role of the user, with Hinweis as the dialog's caption.
    ''' </summary>
    Public Shared Sub ChangeUserRole(cnn As SqlClient.SqlConnection, LoginName As String, Hinweis As String)
        ' The dialog's password box is reused for the role name, so RoleName is filled from it
        ' when OK is pressed.
        Dim RoleName As String = ""
        Try
            If getGenericLogin(Hinweis, "User:", "Role:", False, LoginName, RoleName) Then
                ' The result is ignored and exceptions are swallowed, so the caller gets no sign
                ' of success or failure.
                FireStoredProcedure(cnn, 0, "sp_addrolemember", RoleName, LoginName)
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Both fields are editable here. AddServerLogin's result is discarded, so a failed add is
    ''' silent.
    ''' </summary>
    Public Shared Sub AddServerLoginGUI(cnn As SqlClient.SqlConnection)
        Dim LoginName As String = ""
        Dim Password As String = ""
        Try
            If getGenericLogin("Add login", "Login:", "Password:", True, LoginName, Password) Then
                AddServerLogin(cnn, LoginName, Password)
            End If
        Catch
        End Try
    End Sub
#End Region

#Region "ServerAbfragen"
    Public Shared Function getSQLColumnProperty(cnn As SqlClient.SqlConnection, sTable As String, sColumn As String, sProperty As String) As Object
        Try
            ' Doubles every apostrophe so names can sit inside the string literals; a table named
            ' O'Brien becomes 'O''Brien'. COLUMNPROPERTY yields NULL when the table, column or
            ' property is unknown.
            Dim SQLCMD As String = "SELECT COLUMNPROPERTY(OBJECT_ID('" & Replace(sTable, "'", "''") & "')," & _
                                   " '" & Replace(sColumn, "'", "''") & "'," & _
                                   " '" & Replace(sProperty, "'", "''") & "') AS Property"
            Return getScalarValue(cnn, 30, SQLCMD)
        Catch
            Return Nothing
        End Try
    End Function
    Public Shared Function IsField(cnn As SqlClient.SqlConnection, sTable As String, sColumn As String) As Boolean
        Try
            ' AllowsNull is 0 or 1 for an existing column and NULL otherwise. Comparing against
            ' the -1 passed here therefore separates existing columns from missing ones, whatever
            ' their nullability.
            Return NZ(Of Integer)(getSQLColumnProperty(cnn, sTable, sColumn, "AllowsNull"), -1) <> -1
        Catch
            Return False
        End Try
    End Function
    Public Shared Function ServerName(cnn As SqlClient.SqlConnection) As String
        Try
            ' SERVERPROPERTY('SERVERNAME') includes the instance name for a named instance, for
            ' example HOST\INSTANCE.
            Dim SQLCMD As String = "SELECT SERVERPROPERTY('SERVERNAME') AS network_name"
            Return NZ(getScalarValue(cnn, 30, SQLCMD), "")
        Catch
            Return ""
        End Try
    End Function
    Public Shared Function DbName(cnn As SqlClient.SqlConnection) As String
        Try
            Dim SQLCMD As String = "SELECT DB_NAME() As dbName"
            Return NZ(getScalarValue(cnn, 30, SQLCMD), "")
        Catch
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Open, Executing and Fetching count as connected, while Closed, Broken and Connecting do not.
    ''' A Nothing connection throws inside the Try and ends as False.
    ''' </summary>
    Public Shared Function IsConnected(cnn As SqlClient.SqlConnection) As Boolean
        Try
            Return (cnn.State <> ConnectionState.Broken) AndAlso _
                 (cnn.State <> ConnectionState.Closed) AndAlso _
                 (cnn.State <> ConnectionState.Connecting)
        Catch
            Return False
        End Try
    End Function
#End Region

#Region "WichtigeFunktionen"
    Public Shared Function getSQLObjectProperty(cnn As SqlClient.SqlConnection, sObject As String, sProperty As String) As Object
        Try
            ' Apostrophes are doubled here just as in getSQLColumnProperty. OBJECTPROPERTY yields
            ' NULL for an unknown object, which the Is… checks below treat as not matching.
            Dim SQLCMD As String = "SELECT OBJECTPROPERTY(OBJECT_ID('" & Replace(sObject, "'", "''") & "')," & _
                                   " '" & Replace(sProperty, "'", "''") & "') AS Property"
            Return getScalarValue(cnn, 30, SQLCMD)
        Catch
            Return Nothing
        End Try
    End Function
    Public Shared Function IsSQLTable(cnn As SqlClient.SqlConnection, sSQLObject As String) As Boolean
        Try
            ' Only an exact 1 counts, so a NULL result for an unknown object and a 0 for an object
            ' of another kind both give False.
            Return NZ(Of Integer)(getSQLObjectProperty(cnn, sSQLObject, "IsTable"), 0) = 1
        Catch
            Return False
        End Try
    End Function
    Public Shared Function IsSQLView(cnn As SqlClient.SqlConnection, sSQLObject As String) As Boolean
        Try
            Return NZ(Of Integer)(getSQLObjectProperty(cnn, sSQLObject, "IsView"), 0) = 1
        Catch
            Return False
        End Try
    End Function
    Public Shared Function IsSQLStoredProcedure(cnn As SqlClient.SqlConnection, sSQLObject As String) As Boolean
        Try
            Return NZ(Of Integer)(getSQLObjectProperty(cnn, sSQLObject, "IsProcedure"), 0) = 1
        Catch
            Return False
        End Try
    End Function
    Public Shared Function IsSQLFunction(cnn As SqlClient.SqlConnection, sSQLObject As String) As Boolean
        Try
            ' OrElse stops at the first match, so a table-valued function costs one query, while a
            ' scalar function or a non-function costs three.
            Return NZ(Of Integer)(getSQLObjectProperty(cnn, sSQLObject, "IsTableFunction"), 0) = 1 OrElse _
                       NZ(Of Integer)(getSQLObjectProperty(cnn, sSQLObject, "IsInlineFunction"), 0) = 1 OrElse _
                          NZ(Of Integer)(getSQLObjectProperty(cnn, sSQLObject, "IsScalarFunction"), 0) = 1
        Catch
            Return False
        End Try
    End Function
    Public Shared Function IsIdentityColumn(cnn As SqlClient.SqlConnection, sTable As String, sColumn As String) As Boolean
        Try
            Return NZ(Of Integer)(getSQLColumnProperty(cnn, sTable, sColumn, "IsIdentity"), 0) = 1
        Catch
            Return False
        End Try
    End Function
    Public Shared Function getCharColumnMaxLength(cnn As SqlClient.SqlConnection, sTable As String, sColumn As String) As Int64
        Try
            'Schema löschen
            sTable = Replace(sTable, "dbo.", "", 1, -1, CompareMethod.Text)
            'Abfrage formulieren
            Dim SQLCMD As String = "SELECT CHARACTER_MAXIMUM_LENGTH AS CML" & _
                                   " FROM INFORMATION_SCHEMA.COLUMNS" & _
                                   " WHERE (TABLE_NAME = '" & Replace(sTable, "'", "''") & "') AND (COLUMN_NAME = '" & Replace(sColumn, "'", "''") & "')"
            ' Non-character columns report NULL and (max) types report -1. The Int32 value is
            ' widened to Int64 on return.
            Return NZ(Of Int32)(getScalarValue(cnn, 30, SQLCMD), 0)
        Catch
            Return 0
        End Try
    End Function
#End Region

End Class
