''' <summary>
''' Enumerates four source kinds: a file, a table or view, a stored procedure, or a list of values.
''' </summary>
Public Enum FillMethod
    File
    TableOrView
    StoredProcedure
    ValueList
End Enum
