''' <summary>
''' Contract for any type that exposes a readable and writable TipText string property.
''' </summary>
Public Interface ITipTextProvider
    Property TipText() As String
End Interface
