''' <summary>
''' Syncs a template SQLite database into a working one and prints the sync log:
''' FenlaRia.Example.exe template.sqlite working.sqlite
''' </summary>
Module Program
  Sub Main(ByVal args As String())
    Dim sync As New FenlaRia.cls_MKSQLiteDBSync(args(0), args(1))
    sync.DoSync()
    Console.WriteLine(sync._SyncLog)
  End Sub
End Module
