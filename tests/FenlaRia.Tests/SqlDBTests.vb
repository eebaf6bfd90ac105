Imports System.Data.SqlClient

Public Class SqlDBTests
  <Fact>
  Public Sub Logins_Roles_Users_And_Metadata()
    Using cnn As SqlConnection = StandIn.Connect(
        "CREATE TABLE [dbo].[Orders] (id int IDENTITY(1,1) PRIMARY KEY, code nvarchar(20) NULL, qty int NOT NULL)",
        "CREATE VIEW v_Orders AS SELECT * FROM Orders",
        "CREATE PROCEDURE gp_Orders AS SELECT * FROM Orders",
        "CREATE FUNCTION fn_Total (@id int) RETURNS int AS SELECT 1",
        "EXEC sp_addapprole 'app', 'secret'")
      Assert.True(cls_MKSQLDB.AddServerLogin(cnn, "anna", "pw1"))
      ' Adding a login that already exists gives False, as does adding a SQL login with no
      ' password. A DOMAIN\ name with no password is accepted.
      Assert.False(cls_MKSQLDB.AddServerLogin(cnn, "anna", "pw1"))    ' exists already
      Assert.False(cls_MKSQLDB.AddServerLogin(cnn, "bob", Nothing))
      Assert.True(cls_MKSQLDB.AddServerLogin(cnn, "DOMAIN\carl", Nothing))
      ' Only the last flag is True, and the checks on anna's own connection below find her a
      ' bulkadmin but not a sysadmin.
      Assert.True(cls_MKSQLDB.SetServerroleMembership(cnn, "anna", False, False, False, False, False, False, False, True))
      Assert.True(cls_MKSQLDB.AddDbUser(cnn, "anna", "anna_user", "db_datareader"))
      ' No login named nobody exists, so no database user can be made for it.
      Assert.False(cls_MKSQLDB.AddDbUser(cnn, "nobody", "x"))
      Assert.True(cls_MKSQLDB.AddDbUser(cnn, "DOMAIN\carl", "carl"))
      Assert.True(cls_MKSQLDB.isRoleMember(cnn, "anna_user", "db_datareader"))
      Assert.False(cls_MKSQLDB.isRoleMember(cnn, "anna_user", "db_owner"))
      Assert.True(cls_MKSQLDB.isSQLUser(cnn, "anna_user"))
      Assert.False(cls_MKSQLDB.isNTUser(cnn, "anna_user"))
      Assert.True(cls_MKSQLDB.isNTUser(cnn, "carl"))
      Assert.False(cls_MKSQLDB.isNTGroup(cnn, "carl"))

      ' DataSource is expected as "host,port"; the port is taken so that a second connection can
      ' log in as anna.
      Dim port As String = cnn.DataSource.Split(","c)(1)
      Using anna As New SqlConnection("Data Source=" & StandIn.Host & "," & port & ";Initial Catalog=TestDb;User ID=anna;Password=pw1;Encrypt=False;Pooling=False")
        anna.Open()
        Assert.True(cls_MKSQLDB.CheckBulkadmin(anna))
        Assert.False(cls_MKSQLDB.CheckSysadmin(anna))
        ' Activating the application role succeeds only with the password given to sp_addapprole,
        ' 'secret'.
        Assert.False(cls_MKSQLDB.setAppRole(anna, "app", "wrong"))
        Assert.True(cls_MKSQLDB.setAppRole(anna, "app", "secret"))
      End Using
      Assert.True(cls_MKSQLDB.CheckSysadmin(cnn))

      ' The user is dropped before its login. A second drop of the same user or login gives False.
      Assert.True(cls_MKSQLDB.DeleteDbUser(cnn, "anna_user"))
      Assert.False(cls_MKSQLDB.DeleteDbUser(cnn, "anna_user"))
      Assert.True(cls_MKSQLDB.DeleteServerLogin(cnn, "anna"))
      Assert.True(cls_MKSQLDB.DeleteServerLogin(cnn, "DOMAIN\carl"))
      Assert.False(cls_MKSQLDB.DeleteServerLogin(cnn, "anna"))

      ' AllowsNull comes back as 1 for the nullable code column.
      Assert.Equal(1, cls_MKSQLDB.getSQLColumnProperty(cnn, "dbo.Orders", "code", "AllowsNull"))
      Assert.True(cls_MKSQLDB.IsField(cnn, "Orders", "code"))
      Assert.True(cls_MKSQLDB.IsField(cnn, "Orders", "qty"))
      Assert.False(cls_MKSQLDB.IsField(cnn, "Orders", "nope"))
      ' The table name is accepted with brackets and schema as well as plain.
      Assert.True(cls_MKSQLDB.IsIdentityColumn(cnn, "[dbo].[Orders]", "id"))
      Assert.False(cls_MKSQLDB.IsIdentityColumn(cnn, "Orders", "qty"))
      Assert.Equal(Environment.MachineName, cls_MKSQLDB.ServerName(cnn))
      Assert.Equal("TestDb", cls_MKSQLDB.DbName(cnn))
      Assert.True(cls_MKSQLDB.IsConnected(cnn))
      Assert.True(cls_MKSQLDB.IsSQLTable(cnn, "dbo.Orders"))
      Assert.False(cls_MKSQLDB.IsSQLTable(cnn, "v_Orders"))
      Assert.True(cls_MKSQLDB.IsSQLView(cnn, "v_Orders"))
      Assert.True(cls_MKSQLDB.IsSQLStoredProcedure(cnn, "dbo.gp_Orders"))
      Assert.True(cls_MKSQLDB.IsSQLFunction(cnn, "fn_Total"))
      Assert.False(cls_MKSQLDB.IsSQLFunction(cnn, "Orders"))
      ' The length is counted in characters: 20 for nvarchar(20), with no doubling for Unicode
      ' bytes, and 0 for the int column.
      Assert.Equal(20L, cls_MKSQLDB.getCharColumnMaxLength(cnn, "dbo.Orders", "code"))
      Assert.Equal(0L, cls_MKSQLDB.getCharColumnMaxLength(cnn, "Orders", "qty"))
    End Using
  End Sub

  Private Shared Sub Answer(user As String, password As String)
    ' The form list is copied first, because clicking OK or Cancel closes the form and changes
    ' Application.OpenForms during the loop.
    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
      If TypeOf f Is frm_MKGenericLogin AndAlso f.Visible Then
        ' With a user of Nothing the user box keeps whatever the dialog put there; with a password
        ' of Nothing the dialog is cancelled instead of confirmed.
        If user IsNot Nothing Then f.Controls.Find("txb_User", True)(0).Text = user
        If password Is Nothing Then
          CType(f.Controls.Find("btn_Cancel", True)(0), Button).PerformClick()
        Else
          f.Controls.Find("txb_Pass", True)(0).Text = password
          CType(f.Controls.Find("btn_OK", True)(0), Button).PerformClick()
        End If
      End If
    Next
  End Sub

  Private Shared Function Answered(user As String, password As String, action As Action) As Boolean
    ' The handler runs each time the UI thread's message loop goes idle, including the loop of a
    ' modal dialog. It can therefore fill in and close the login form while action is still
    ' blocked showing it.
    Dim h As EventHandler = Sub(s, e) Answer(user, password)
    AddHandler Application.Idle, h
    Try
      action()
    Finally
      ' The handler is removed in Finally, even if action throws, so later dialogs are not
      ' answered by accident.
      RemoveHandler Application.Idle, h
    End Try
    Return True
  End Function

  <Fact>
  Public Sub Dialog_Methods()
    Using cnn As SqlConnection = StandIn.Connect("CREATE TABLE t (x int)")
      Dim user As String = "preset", pwd As String = Nothing, ok As Boolean
      ' user and pwd are passed ByRef: the preset name is replaced by the typed one, and pwd
      ' receives "pw".
      Answered("typed", "pw", Sub() ok = cls_MKSQLDB.getGenericLogin("Login", "Name:", "Secret:", True, user, pwd))
      Assert.True(ok)
      Assert.Equal("typed", user)
      Assert.Equal("pw", pwd)

      Answered("dora", "pw0", Sub() cls_MKSQLDB.AddServerLoginGUI(cnn))
      Assert.Equal(1L, cls_MKSQLDataAccess.getScalarValue(cnn, 0, "SELECT COUNT(*) FROM sys_logins WHERE name = 'dora' AND password = 'pw0'"))
      ' Cancelling the dialog makes ChangeUserPassword return False and leaves the stored password
      ' pw0 as it was.
      Answered(Nothing, Nothing, Sub() ok = cls_MKSQLDB.ChangeUserPassword(cnn, "dora"))
      Assert.False(ok)
      Assert.Equal(1L, cls_MKSQLDataAccess.getScalarValue(cnn, 0, "SELECT COUNT(*) FROM sys_logins WHERE name = 'dora' AND password = 'pw0'"))
      Answered(Nothing, "pw9", Sub() ok = cls_MKSQLDB.ChangeUserPassword(cnn, "dora"))
      Assert.True(ok)
      Assert.Equal(1L, cls_MKSQLDataAccess.getScalarValue(cnn, 0, "SELECT COUNT(*) FROM sys_logins WHERE name = 'dora' AND password = 'pw9'"))
      ' The test connection is logged in as sa, so the current user's password change lands on the
      ' sa login.
      Answered(Nothing, "sa2", Sub() ok = cls_MKSQLDB.ChangeCurrentUserPassword(cnn))
      Assert.True(ok)
      Assert.Equal(1L, cls_MKSQLDataAccess.getScalarValue(cnn, 0, "SELECT COUNT(*) FROM sys_logins WHERE name = 'sa' AND password = 'sa2'"))

      cls_MKSQLDB.AddDbUser(cnn, "dora", "dora")
      ' The role is typed into the same login form's password box, which is why it is passed as
      ' the password argument.
      Answered(Nothing, "db_datawriter", Sub() cls_MKSQLDB.ChangeUserRole(cnn, "dora", "Choose the role"))
      Assert.True(cls_MKSQLDB.isRoleMember(cnn, "dora", "db_datawriter"))
    End Using
  End Sub
End Class
