''' <summary>
''' Event data of StartUpEventArgsHandler; it carries nothing beyond EventArgs.
''' </summary>
Public Class StartUpEventArgs
  Inherits EventArgs
End Class
