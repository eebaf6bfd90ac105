''' <summary>
''' Downloads a URL's body as text, in one attempt or in a retry loop. FetchURLToStringSafe calls
''' FetchURLToString with dialogs off and reads the message passed back through ErrorText to decide
''' whether to try again.
''' </summary>
Public Class cls_MKWebClient
    Shared Function FetchURLToString(sURL As String, Optional sUserAgentHeader As String = "Mozilla/5.0 (Windows NT 6.3; WOW64; rv:55.0) Gecko/20100101 Firefox/55.0", Optional ShowError As Boolean = True, Optional ByRef ErrorText As String = "") As String
        ' The result stays empty on any failure, so only ErrorText tells an error apart from an
        ' empty page.
        FetchURLToString = ""

        Try
            Dim oClient As New System.Net.WebClient()
            If cls_MKTypeConverter.NZ(sUserAgentHeader) IsNot Nothing Then
                If cls_MKTypeConverter.NZ(sUserAgentHeader, "").Length > 0 Then
                    oClient.Headers("user-agent") = sUserAgentHeader
                End If

            End If


            Using s As System.IO.Stream = oClient.OpenRead(sURL)
                FetchURLToString = (New System.IO.StreamReader(s)).ReadToEnd
            End Using
        Catch ex As Exception
            If ShowError Then MsgBox("Error while fetching data from the web: " & ex.Message, MsgBoxStyle.Information, "Error")
            ' The exception message carries the HTTP status text that the retry loop searches for.
            ErrorText = "Error while fetching data from the web: " & ex.Message
        End Try
    End Function

    Shared Function FetchURLToStringSafe(sURL As String, Optional sUserAgentHeader As String = "Mozilla/5.0 (Windows NT 6.3; WOW64; rv:55.0) Gecko/20100101 Firefox/55.0", Optional ByRef ErrorText As String = "", Optional MaxTries As Integer = 10) As String
        ' Zero or negative MaxTries still allows one attempt, e.g. -3 gives 1.
        Dim iTries As Integer = Math.Max(MaxTries, 1)
        Dim sPage As String = ""
        ErrorText = ""
        ' Any empty result, including a successful empty body, is retried until tries run out.
        While sPage = "" And iTries > 0
            iTries -= 1
            ErrorText = ""
            sPage = FetchURLToString(sURL, sUserAgentHeader, False, ErrorText)
            If ErrorText.Contains("(503) Server Unavailable") Then
                sPage = ""
            End If
            If ErrorText.Contains("(404) Not Found") Then
                sPage = ""
                ' Forcing the counter to zero ends the loop after a 404, since retrying cannot
                ' help.
                iTries = 0
            End If
        End While
        Return sPage
    End Function
End Class
