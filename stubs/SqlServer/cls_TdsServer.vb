' Stand-in for SQL Server: listens on 127.0.0.1 and speaks as much of the TDS protocol as the
' client needs (pre-login without encryption, login, SQL batches, RPC calls, transactions), and
' hands the statements to SQLite through cls_TSqlEngine.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Public Class cls_TdsServer
  Private ReadOnly _Listener As TcpListener
  Private ReadOnly _DatabasePath As String
  Public ReadOnly Property Port As Integer

  ''' <summary>SqlServerStandIn.exe port [database file]</summary>
  Public Shared Sub Main(ByVal args As String())
    Dim server As cls_TdsServer = Start(CInt(args(0)), If(args.Length > 1, args(1), "SqlServerStandIn.sqlite"))
    Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & server.Port)
    Thread.Sleep(Timeout.Infinite)
  End Sub

  ''' <summary>Starts listening on the port (0 takes a free one) with its data in the SQLite file.</summary>
  Public Shared Function Start(ByVal port As Integer, ByVal databasePath As String) As cls_TdsServer
    Return New cls_TdsServer(port, databasePath)
  End Function

  Private Sub New(ByVal port As Integer, ByVal databasePath As String)
    _DatabasePath = databasePath
    cls_TSqlEngine.EnsureCatalog(databasePath)
    _Listener = New TcpListener(IPAddress.Loopback, port)
    _Listener.Start()
    Me.Port = CType(_Listener.LocalEndpoint, IPEndPoint).Port
    Dim t As New Thread(AddressOf AcceptLoop) With {.IsBackground = True}
    t.Start()
  End Sub

  Private Sub AcceptLoop()
    Do
      Dim client As TcpClient = _Listener.AcceptTcpClient()
      Dim t As New Thread(Sub() Call New cls_TdsSession(client, _DatabasePath).Run()) With {.IsBackground = True}
      t.Start()
    Loop
  End Sub
End Class

''' <summary>One client connection: reads TDS messages and answers them.</summary>
Public Class cls_TdsSession
  Private ReadOnly _Client As TcpClient
  Private ReadOnly _Stream As NetworkStream
  Private ReadOnly _Engine As cls_TSqlEngine
  Private _PacketSize As Integer = 4096

  Public Sub New(ByVal client As TcpClient, ByVal databasePath As String)
    _Client = client
    _Stream = client.GetStream()
    _Engine = New cls_TSqlEngine(databasePath)
  End Sub

  Public Sub Run()
    Try
      Do
        Dim type As Byte
        Dim payload As Byte() = ReadMessage(type)
        If payload Is Nothing Then Exit Do
        Dim w As New cls_TdsWriter()
        Select Case type
          Case &H12 : PreLogin(w)
          Case &H10 : Login(payload, w)
          Case &H1 : _Engine.ExecuteBatch(Encoding.Unicode.GetString(payload, SkipHeaders(payload), payload.Length - SkipHeaders(payload)), w)
          Case &H3 : _Engine.ExecuteRpc(payload, SkipHeaders(payload), w)
          Case &HE : TransactionRequest(payload, w)
          Case &H6 : w.Done(&H20, 0, 0)
          Case Else : w.Done(0, 0, 0)
        End Select
        Send(w.ToArray())
      Loop
    Catch ex As IOException
    Finally
      _Engine.Dispose()
      _Client.Close()
    End Try
  End Sub

  Private Function ReadExactly(ByVal count As Integer) As Byte()
    Dim buf(count - 1) As Byte
    Dim read As Integer = 0
    While read < count
      Dim n As Integer = _Stream.Read(buf, read, count - read)
      If n = 0 Then Return Nothing
      read += n
    End While
    Return buf
  End Function

  ''' <summary>Joins the packets of one message; Nothing when the client has gone.</summary>
  Private Function ReadMessage(ByRef type As Byte) As Byte()
    Dim ms As New MemoryStream()
    Do
      Dim header As Byte() = ReadExactly(8)
      If header Is Nothing Then Return Nothing
      type = header(0)
      Dim length As Integer = header(2) * 256 + header(3)
      Dim body As Byte() = ReadExactly(length - 8)
      If body Is Nothing Then Return Nothing
      ms.Write(body, 0, body.Length)
      If (header(1) And 1) = 1 Then Return ms.ToArray()
    Loop
  End Function

  Private Sub Send(ByVal data As Byte())
    Dim offset As Integer = 0, packetId As Byte = 1
    Do
      Dim size As Integer = Math.Min(_PacketSize - 8, data.Length - offset)
      Dim last As Boolean = offset + size >= data.Length
      Dim header As Byte() = {4, CByte(If(last, 1, 0)), CByte((size + 8) >> 8), CByte((size + 8) And 255), 0, 0, packetId, 0}
      Dim packet(size + 7) As Byte
      Array.Copy(header, packet, 8)
      Array.Copy(data, offset, packet, 8, size)
      _Stream.Write(packet, 0, packet.Length)
      offset += size
      packetId = CByte((packetId + 1) And 255)
      If last Then Exit Do
    Loop
  End Sub

  ''' <summary>The length of the ALL_HEADERS block that starts batch, RPC and transaction requests.</summary>
  Private Shared Function SkipHeaders(ByVal payload As Byte()) As Integer
    If payload.Length < 4 Then Return 0
    Dim total As Integer = BitConverter.ToInt32(payload, 0)
    Return If(total >= 4 AndAlso total <= payload.Length, total, 0)
  End Function

  ''' <summary>Answers with a version, no encryption and no MARS.</summary>
  Private Sub PreLogin(ByVal w As cls_TdsWriter)
    ' Encryption is always answered as 2, meaning not supported, and MARS as off, whatever the
    ' client asks; a real SQL Server can negotiate TLS at this step.
    Dim options As Byte()() = {New Byte() {15, 0, 7, 208, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
    Dim offset As Integer = options.Length * 5 + 1
    For i As Integer = 0 To options.Length - 1
      w.Bytes(CByte(i), CByte(offset >> 8), CByte(offset And 255), 0, CByte(options(i).Length))
      offset += options(i).Length
    Next
    w.Bytes(&HFF)
    For Each o As Byte() In options
      w.Bytes(o)
    Next
  End Sub

  Private Shared Function LoginString(ByVal p As Byte(), ByVal at As Integer, Optional ByVal password As Boolean = False) As String
    Dim offset As Integer = BitConverter.ToUInt16(p, at), length As Integer = BitConverter.ToUInt16(p, at + 2) * 2
    Dim b(length - 1) As Byte
    Array.Copy(p, offset, b, 0, length)
    If password Then
      For i As Integer = 0 To b.Length - 1
        Dim x As Integer = b(i) Xor &HA5
        b(i) = CByte(((x And 15) << 4) Or (x >> 4))
      Next
    End If
    Return Encoding.Unicode.GetString(b)
  End Function

  Private Sub Login(ByVal p As Byte(), ByVal w As cls_TdsWriter)
    _PacketSize = Math.Max(512, Math.Min(32767, BitConverter.ToInt32(p, 8)))
    Dim user As String = LoginString(p, 40)
    Dim password As String = LoginString(p, 44, True)
    Dim database As String = LoginString(p, 68)
    Dim refusal As String = _Engine.Login(user, password, If(database = "", "master", database))
    If refusal IsNot Nothing Then
      w.ErrorToken(18456, 1, 14, refusal)
      w.Done(2, 0, 0)
      Return
    End If
    w.EnvChange(1, _Engine.DatabaseName, "master")
    w.EnvChangeBytes(7, {9, 4, 208, 0, 52}, New Byte() {})
    w.EnvChange(2, "us_english", "")
    w.EnvChange(4, _PacketSize.ToString(), "4096")
    w.LoginAck()
    ' When the login sets the extension flag, only the closing byte of an empty feature-extension
    ' acknowledgement is sent, so no feature is accepted, unlike a real server, which acknowledges
    ' the features it supports.
    If (p(27) And &H10) <> 0 Then w.Bytes(&HAE, &HFF)
    w.Done(0, 0, 0)
  End Sub

  Private Sub TransactionRequest(ByVal p As Byte(), ByVal w As cls_TdsWriter)
    Dim requestType As Integer = BitConverter.ToUInt16(p, SkipHeaders(p))
    ' Every transaction gets the same descriptor, 1, where a real server gives each transaction
    ' its own. Request types other than begin, commit and rollback, such as save, get a bare DONE
    ' and change nothing.
    Dim descriptor As Byte() = BitConverter.GetBytes(1L)
    Select Case requestType
      Case 5
        _Engine.BeginTransaction()
        w.EnvChangeBytes(8, descriptor, New Byte() {})
      Case 7
        _Engine.CommitTransaction()
        w.EnvChangeBytes(9, New Byte() {}, descriptor)
      Case 8
        _Engine.RollbackTransaction()
        w.EnvChangeBytes(10, New Byte() {}, descriptor)
    End Select
    w.Done(0, 0, 0)
  End Sub
End Class
