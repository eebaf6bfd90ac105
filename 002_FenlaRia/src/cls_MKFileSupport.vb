Imports System.IO
Imports System.IO.Compression

''' <summary>
''' GZip compression of streams. Input is read from its start; with LeaveOpen the stream that
''' the GZip stream wraps (Output when compressing, Input when decompressing) stays open.
''' </summary>
Public Class cls_MKFileSupport
  Public Shared Sub CompressStream(ByVal Input As Stream, ByVal Output As Stream, ByVal LeaveOpen As Boolean)
    If Input.CanSeek Then Input.Position = 0
    Using gz As New GZipStream(Output, CompressionMode.Compress, LeaveOpen)
      Input.CopyTo(gz)
    End Using
  End Sub

  Public Shared Sub DecompressStream(ByVal Input As Stream, ByVal Output As Stream, ByVal LeaveOpen As Boolean)
    If Input.CanSeek Then Input.Position = 0
    Using gz As New GZipStream(Input, CompressionMode.Decompress, LeaveOpen)
      gz.CopyTo(Output)
    End Using
  End Sub
End Class
