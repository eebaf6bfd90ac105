Imports System.Net
Imports System.Threading

Public Class WebClientTests
  <Fact>
  Public Sub FetchURL_Page_404_And_Retries()
    ' The port comes from a listener bound to port 0 and stopped at once, so HttpListener gets a
    ' port that was free a moment earlier.
    Dim port As Integer
    Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
    probe.Start() : port = CType(probe.LocalEndpoint, IPEndPoint).Port : probe.Stop()
    Dim prefix As String = "http://127.0.0.1:" & port & "/"
    ' hits counts the requests for each path; the server thread updates it under a lock.
    Dim hits As New Dictionary(Of String, Integer)
    Using listener As New HttpListener()
      listener.Prefixes.Add(prefix)
      listener.Start()
      ' The server answers by path: /page echoes the user agent, /missing answers 404, /late
      ' returns a body only from the third request on, /busy always answers 503, and any other
      ' path gets an empty 200.
      Dim server As New Thread(Sub()
                                 Try
                                   ' Once the listener stops, GetContext throws, and the empty
                                   ' Catch ends the thread.
                                   While listener.IsListening
                                     Dim ctx As HttpListenerContext = listener.GetContext()
                                     Dim p As String = ctx.Request.Url.AbsolutePath
                                     SyncLock hits
                                       hits(p) = If(hits.ContainsKey(p), hits(p), 0) + 1
                                     End SyncLock
                                     Dim body As String = ""
                                     If p = "/page" Then body = "hello " & ctx.Request.UserAgent
                                     If p = "/missing" Then ctx.Response.StatusCode = 404
                                     If p = "/late" AndAlso hits(p) >= 3 Then body = "finally"
                                     If p = "/busy" Then ctx.Response.StatusCode = 503 : ctx.Response.StatusDescription = "Server Unavailable"
                                     Dim b() As Byte = Text.Encoding.UTF8.GetBytes(body)
                                     ctx.Response.OutputStream.Write(b, 0, b.Length)
                                     ctx.Response.Close()
                                   End While
                                 Catch
                                 End Try
                               End Sub)
      ' As a background thread, a GetContext that is still waiting cannot keep the test process
      ' alive.
      server.IsBackground = True
      server.Start()

      Assert.Equal("hello agent", cls_MKWebClient.FetchURLToString(prefix & "page", "agent", False))
      Dim err As String = ""
      ' A 404 is not retried: the call returns "" and hands the error text back through err.
      Assert.Equal("", cls_MKWebClient.FetchURLToStringSafe(prefix & "missing", "agent", err, 5))
      Assert.Contains("(404) Not Found", err)
      Assert.Equal(1, hits("/missing"))
      ' An empty body counts as a failure and is retried, so /late takes three requests and /empty
      ' uses both of its two tries.
      Assert.Equal("finally", cls_MKWebClient.FetchURLToStringSafe(prefix & "late", "agent", err, 5))
      Assert.Equal(3, hits("/late"))
      Assert.Equal("", cls_MKWebClient.FetchURLToStringSafe(prefix & "empty", "agent", err, 2))
      Assert.Equal(2, hits("/empty"))
      Dim busyErr As String = ""
      ' Running the call on a task lets the test fail on a timeout instead of hanging if the
      ' retries never end.
      Dim busy As Tasks.Task(Of String) = Tasks.Task.Run(Function() cls_MKWebClient.FetchURLToStringSafe(prefix & "busy", "agent", busyErr, 3))
      Assert.True(busy.Wait(TimeSpan.FromSeconds(30)))   ' a server that stays unavailable ends after MaxTries
      Assert.Equal("", busy.Result)
      Assert.Equal(3, hits("/busy"))
      listener.Stop()
    End Using
  End Sub
End Class
