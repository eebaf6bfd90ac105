Imports System.Data.SqlClient

''' <summary>Starts the SQL Server stand-in on a free loopback port with a new database of its own.</summary>
Public Class StandIn
  ''' <summary>The test's own setting: the stand-in listens on this machine only.</summary>
  Public Shared ReadOnly Host As String = Net.IPAddress.Loopback.ToString()

  Public Shared Function Connect(ByVal ParamArray setup() As String) As SqlConnection
    Dim server = SqlServerStandIn.cls_TdsServer.Start(0, Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".sqlite"))
    Dim cnn As New SqlConnection("Data Source=" & Host & "," & server.Port & ";Initial Catalog=TestDb;User ID=sa;Password=sa;Encrypt=False;Pooling=False")
    cnn.Open()
    For Each sql As String In setup
      Using cmd As New SqlCommand(sql, cnn)
        cmd.ExecuteNonQuery()
      End Using
    Next
    Return cnn
  End Function
End Class
