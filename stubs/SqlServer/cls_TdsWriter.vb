' Stand-in for SQL Server: writes the TDS tokens of a server response.

''' <summary>The TDS data type a result column or returned parameter is sent as.</summary>
Public Enum enm_TdsType
  SmallInt
  Int
  BigInt
  Bit
  Float
  NVarChar
  DateTime
  VarBinary
End Enum

Public Class cls_TdsColumn
  Public Name As String
  Public Type As enm_TdsType
  Public Identity As Boolean

  ''' <summary>The TDS type of a SQLite declared type, else of a sample value.</summary>
  Public Shared Function TypeOf_(ByVal declared As String, ByVal sample As Object) As enm_TdsType
    Dim d As String = If(declared, "").ToUpperInvariant()
    If d.StartsWith("SMALLINT") OrElse d.StartsWith("TINYINT") Then Return enm_TdsType.SmallInt
    If d = "INT" OrElse d.StartsWith("INT(") Then Return enm_TdsType.Int
    If d.Contains("INT") Then Return enm_TdsType.BigInt
    If d.StartsWith("BIT") OrElse d.StartsWith("BOOL") Then Return enm_TdsType.Bit
    If d.Contains("CHAR") OrElse d.Contains("TEXT") OrElse d.Contains("CLOB") Then Return enm_TdsType.NVarChar
    If d.Contains("REAL") OrElse d.Contains("FLOA") OrElse d.Contains("DOUB") OrElse d.Contains("DEC") OrElse d.Contains("NUM") OrElse d.Contains("MONEY") Then Return enm_TdsType.Float
    If d.Contains("DATE") OrElse d.Contains("TIME") Then Return enm_TdsType.DateTime
    If d.Contains("BLOB") OrElse d.Contains("BINARY") OrElse d.Contains("IMAGE") Then Return enm_TdsType.VarBinary
    If TypeOf sample Is Long OrElse TypeOf sample Is Integer OrElse TypeOf sample Is Boolean Then Return enm_TdsType.BigInt
    If TypeOf sample Is Double OrElse TypeOf sample Is Decimal OrElse TypeOf sample Is Single Then Return enm_TdsType.Float
    If TypeOf sample Is Byte() Then Return enm_TdsType.VarBinary
    If TypeOf sample Is Date Then Return enm_TdsType.DateTime
    Return enm_TdsType.NVarChar
  End Function
End Class

Public Class cls_TdsWriter
  Private ReadOnly _Out As New MemoryStream()

  Public Function ToArray() As Byte()
    Return _Out.ToArray()
  End Function

  Public Sub Bytes(ByVal ParamArray b() As Byte)
    _Out.Write(b, 0, b.Length)
  End Sub

  Public Sub UShort16(ByVal v As Integer)
    Bytes(BitConverter.GetBytes(CUShort(v And &HFFFF)))
  End Sub

  Public Sub Int32(ByVal v As Integer)
    Bytes(BitConverter.GetBytes(v))
  End Sub

  Public Sub BVarChar(ByVal s As String)
    s = If(s, "")
    Bytes(CByte(s.Length))
    Bytes(Encoding.Unicode.GetBytes(s))
  End Sub

  Public Sub UsVarChar(ByVal s As String)
    UShort16(s.Length)
    Bytes(Encoding.Unicode.GetBytes(s))
  End Sub

  Public Sub EnvChange(ByVal type As Byte, ByVal newValue As String, ByVal oldValue As String)
    Bytes(&HE3)
    UShort16(3 + 2 * (newValue.Length + oldValue.Length))
    Bytes(type)
    BVarChar(newValue)
    BVarChar(oldValue)
  End Sub

  Public Sub EnvChangeBytes(ByVal type As Byte, ByVal newValue As Byte(), ByVal oldValue As Byte())
    Bytes(&HE3)
    UShort16(3 + newValue.Length + oldValue.Length)
    Bytes(type, CByte(newValue.Length))
    Bytes(newValue)
    Bytes(CByte(oldValue.Length))
    Bytes(oldValue)
  End Sub

  Public Sub LoginAck()
    Dim name As String = "Microsoft SQL Server"
    Bytes(&HAD)
    UShort16(1 + 4 + 1 + 2 * name.Length + 4)
    Bytes(1, &H74, 0, 0, 4)
    BVarChar(name)
    Bytes(15, 0, 7, 208)
  End Sub

  ''' <summary>DONE (&amp;HFD), DONEPROC (&amp;HFE) or DONEINPROC (&amp;HFF).</summary>
  Public Sub Done(ByVal status As Integer, ByVal curCmd As Integer, ByVal rowCount As Long, Optional ByVal token As Byte = &HFD)
    Bytes(token)
    UShort16(status)
    UShort16(curCmd)
    Bytes(BitConverter.GetBytes(rowCount))
  End Sub

  Public Sub ErrorToken(ByVal number As Integer, ByVal state As Byte, ByVal severity As Byte, ByVal message As String)
    ' Every error token from this stub names the server STANDIN and gives line number 1, whatever
    ' failed. SQL Server sends its own server name and the line of the failing statement within
    ' the batch or procedure.
    Dim server As String = "STANDIN"
    Bytes(&HAA)
    UShort16(4 + 1 + 1 + 2 + 2 * message.Length + 1 + 2 * server.Length + 1 + 4)
    Int32(number)
    Bytes(state, severity)
    UsVarChar(message)
    BVarChar(server)
    BVarChar("")
    Int32(1)
  End Sub

  Public Sub ReturnStatus(ByVal value As Integer)
    Bytes(&H79)
    Int32(value)
  End Sub

  Private Sub TypeInfo(ByVal t As enm_TdsType)
    Select Case t
      Case enm_TdsType.SmallInt : Bytes(&H26, 2)
      Case enm_TdsType.Int : Bytes(&H26, 4)
      Case enm_TdsType.BigInt : Bytes(&H26, 8)
      Case enm_TdsType.Bit : Bytes(&H68, 1)
      Case enm_TdsType.Float : Bytes(&H6D, 8)
      Case enm_TdsType.DateTime : Bytes(&H6F, 8)
      ' This stub declares every VarBinary and NVarChar column with a maximum of 8000 bytes,
      ' whatever length the column was given. SQL Server sends each column's own declared length,
      ' such as 100 bytes for nvarchar(50).
      Case enm_TdsType.VarBinary : Bytes(&HA5) : UShort16(8000)
      Case Else : Bytes(&HE7) : UShort16(8000) : Bytes(9, 4, 208, 0, 52)
    End Select
  End Sub

  Public Sub ColMetadata(ByVal cols As List(Of cls_TdsColumn))
    Bytes(&H81)
    UShort16(cols.Count)
    For Each c As cls_TdsColumn In cols
      Int32(0)
      UShort16(If(c.Identity, &H19, &H9))
      TypeInfo(c.Type)
      BVarChar(c.Name)
    Next
  End Sub

  Public Sub Row(ByVal cols As List(Of cls_TdsColumn), ByVal values As Object())
    Bytes(&HD1)
    For i As Integer = 0 To cols.Count - 1
      Value(cols(i).Type, values(i))
    Next
  End Sub

  Public Sub Value(ByVal t As enm_TdsType, ByVal v As Object)
    Dim isNull As Boolean = v Is Nothing OrElse IsDBNull(v)
    Select Case t
      Case enm_TdsType.SmallInt, enm_TdsType.Int, enm_TdsType.BigInt
        Dim size As Byte = CByte(If(t = enm_TdsType.SmallInt, 2, If(t = enm_TdsType.Int, 4, 8)))
        If isNull Then Bytes(0) : Return
        Dim n As Long = If(TypeOf v Is String, CLng(Val(v)), Convert.ToInt64(v))
        Bytes(size)
        Dim all As Byte() = BitConverter.GetBytes(n)
        _Out.Write(all, 0, size)
      Case enm_TdsType.Bit
        If isNull Then Bytes(0) Else Bytes(1, CByte(If(Convert.ToBoolean(If(TypeOf v Is String, Val(v), v)), 1, 0)))
      Case enm_TdsType.Float
        If isNull Then Bytes(0) Else Bytes(8) : Bytes(BitConverter.GetBytes(Convert.ToDouble(v, Globalization.CultureInfo.InvariantCulture)))
      Case enm_TdsType.DateTime
        If isNull Then Bytes(0) : Return
        Dim d As Date = If(TypeOf v Is Date, CDate(v), Date.Parse(v.ToString(), Globalization.CultureInfo.InvariantCulture))
        Bytes(8)
        Int32(CInt((d.Date - New Date(1900, 1, 1)).TotalDays))
        Int32(CInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
      Case enm_TdsType.VarBinary
        If isNull Then UShort16(&HFFFF) : Return
        Dim b As Byte() = If(TypeOf v Is Byte(), CType(v, Byte()), Encoding.UTF8.GetBytes(v.ToString()))
        UShort16(b.Length)
        Bytes(b)
      Case Else
        If isNull Then UShort16(&HFFFF) : Return
        Dim b As Byte() = Encoding.Unicode.GetBytes(Convert.ToString(v, Globalization.CultureInfo.InvariantCulture))
        UShort16(b.Length)
        Bytes(b)
    End Select
  End Sub

  Public Sub ReturnValue(ByVal ordinal As Integer, ByVal name As String, ByVal t As enm_TdsType, ByVal v As Object)
    Bytes(&HAC)
    UShort16(ordinal)
    BVarChar(name)
    Bytes(1)
    Int32(0)
    UShort16(9)
    TypeInfo(t)
    Value(t, v)
  End Sub
End Class
