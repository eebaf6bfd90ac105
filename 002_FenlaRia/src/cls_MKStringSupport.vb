' Shared string helpers: stripping one suffix or prefix, converting text to and from strings of
' binary digits, formatting a second count as hours, minutes and seconds, replacing characters
' that are not allowed in file names, normalising line endings, and fuzzy word matching. No state
' is kept, so the methods can be called in any order. The bit conversions are pairs:
' StringToBitstring emits eight digits per character through CharToBitstring, and
' BitstringToString reads eight-digit chunks back through BitstringToChar. Search scores each
' candidate word with LevenshteinDistance, scaled by the longer word's length.
Imports System.IO
Imports FenlaRia.cls_MKTypeConverter
Imports System.Text

Public Class cls_MKStringSupport

#Region "Public Methods"

    Public Shared Function Clean_Right(Text As String, CleanupText As String) As String
        ' The length check keeps Substring from getting a negative start. Only one trailing
        ' occurrence is removed, so "file.txt.txt" with ".txt" gives "file.txt".
        If Text.Length >= CleanupText.Length AndAlso
            Text.Substring(Text.Length - CleanupText.Length) = CleanupText Then
            Return Text.Substring(0, Text.Length - CleanupText.Length)
        Else
            Return Text
        End If
    End Function
    Public Shared Function Clean_Left(Text As String, CleanupText As String) As String
        ' Only one leading occurrence is removed, and text shorter than CleanupText comes back
        ' unchanged.
        If Text.Length >= CleanupText.Length AndAlso
            Text.Substring(0, CleanupText.Length) = CleanupText Then
            Return Text.Substring(CleanupText.Length, Text.Length - CleanupText.Length)
        Else
            Return Text
        End If
    End Function

    Public Shared Function CharToBitstring(pChar As Char) As String
        Try
            ' If the code returned by Asc does not fit in a Byte, the assignment throws and the
            ' Catch returns an empty string.
            Dim c As Byte = Asc(pChar)
            ' The bits are written from the most significant bit down, so 'A' (65) gives
            ' "01000001".
            Return IIf((c And &H80) = &H80, "1", "0") &
            IIf((c And &H40) = &H40, "1", "0") &
            IIf((c And &H20) = &H20, "1", "0") &
            IIf((c And &H10) = &H10, "1", "0") &
            IIf((c And &H8) = &H8, "1", "0") &
            IIf((c And &H4) = &H4, "1", "0") &
            IIf((c And &H2) = &H2, "1", "0") &
            IIf((c And &H1) = &H1, "1", "0")
        Catch
            Return ""
        End Try
    End Function
    Public Shared Function BitstringToChar(pString As String) As Char
        Try
            ' Any length other than eight gives the null character rather than a partial value.
            If Len(pString) <> 8 Then Return vbNullChar
            ' Each digit is weighted 128 down to 1, so "01000001" adds up to 65 and becomes 'A'. A
            ' non-digit character makes Convert.ToByte throw, and the Catch then returns the
            ' default Char.
            Return Chr(Convert.ToByte(Mid(pString, 1, 1)) * 128 +
                        Convert.ToByte(Mid(pString, 2, 1)) * 64 +
                        Convert.ToByte(Mid(pString, 3, 1)) * 32 +
                        Convert.ToByte(Mid(pString, 4, 1)) * 16 +
                        Convert.ToByte(Mid(pString, 5, 1)) * 8 +
                        Convert.ToByte(Mid(pString, 6, 1)) * 4 +
                        Convert.ToByte(Mid(pString, 7, 1)) * 2 +
                        Convert.ToByte(Mid(pString, 8, 1)) * 1)
        Catch
            Return Nothing
        End Try

    End Function
    Public Shared Function StringToBitstring(pString As String) As String
        Dim outputstring As New StringBuilder
        Dim i As Integer
        Try
            ' Mid is 1-based, so i runs from 1 through the length. Each character adds eight
            ' digits in order.
            For i = 1 To Len(pString)
                outputstring.Append(CharToBitstring(Convert.ToChar(Mid(pString, i, 1))))
            Next i
            Return outputstring.ToString
        Catch
            Return ""
        End Try
    End Function
    Public Shared Function BitstringToString(pString As String) As String
        Dim outputstring As New StringBuilder
        Dim i As Integer
        Try
            ' Reads eight-digit chunks, so "0100000101000010" gives "AB". A shorter final chunk
            ' turns into the null character.
            For i = 1 To Len(pString) Step 8
                outputstring.Append(Convert.ToString(BitstringToChar(Mid(pString, i, 8))))
            Next i
            Return outputstring.ToString
        Catch
            Return ""
        End Try
    End Function

    Public Shared Function GetTimeString(Seconds As Integer) As String
        ' Integer division and Mod split the value, so 3725 gives "01h 02m 05s". Hours never wrap,
        ' so 90000 gives "25h 00m 00s".
        Return (NZ(Of Integer)(Seconds, 0) \ 3600).ToString.PadLeft(2, "0"c) & "h " &
        (NZ(Of Integer)(Seconds, 0) \ 60 Mod 60).ToString.PadLeft(2, "0"c) & "m " &
        (NZ(Of Integer)(Seconds, 0) Mod 60).ToString.PadLeft(2, "0"c) & "s"
    End Function

    ''' <summary>
    ''' bereinigt Text von ungültigen Zeichen für Datei-Namen
    ''' </summary>
    Public Shared Function GetCleanFileName(fname As String, Optional Replacement As String = "_") As String

        For Each c As Char In Path.GetInvalidFileNameChars()
            fname = fname.Replace(c, Replacement)
        Next

        ' Both the file-name set and the path set are applied, and every occurrence is replaced
        ' with Replacement.
        For Each c As Char In Path.GetInvalidPathChars()
            fname = fname.Replace(c, Replacement)
        Next

        Return fname

    End Function

    Public Shared Function HTMLDecode(text As String)
        Return cls_MKHTMLtoText.ConvertHTMLtoText(text)
    End Function

    Public Shared Function MultiReplace(text As String, ByRef charElements() As Char, newvalue As Char) As String
        ' Each listed character is replaced everywhere in the text. The array passed ByRef is only
        ' read.
        For Each c As Char In charElements
            text = text.Replace(c.ToString, newvalue.ToString)
        Next
        Return text
    End Function

    ''' <summary>
    ''' Collapsing CRLF first keeps it from turning into CR CR LF, so "a" LF "b" CRLF "c" comes out
    ''' with CRLF after both "a" and "b".
    ''' </summary>
    Public Shared Function Ensure_CrLf(Text As String) As String
        ' Replace all \r\n to \r so that all \r become \r\n. 
        Return Text.Replace(vbCrLf, vbCr).Replace(ControlChars.Lf, ControlChars.Cr).Replace(vbCr, vbCrLf)
    End Function

#End Region

    Public Class FuzzySearch
        'http://www.dotnetperls.com/levenshtein


        Public Shared Function LevenshteinDistance(s As String, t As String) As Integer
            ' Step 1 
            Dim d As Integer(,) = New Integer(s.Length, t.Length) {}
            Dim i As Integer
            Dim j As Integer
            Dim cost As Integer
            Dim sChars As Char() = s.ToCharArray()
            Dim tChars As Char() = t.ToCharArray()

            ' Step 3 
            For i = 0 To sChars.Length
                ' d(i, j) holds the distance between the first i characters of s and the first j
                ' characters of t. The first row and first column count pure insertions or
                ' deletions.
                d(i, 0) = i
            Next

            For j = 0 To tChars.Length
                d(0, j) = j
            Next

            ' Step 4 
            For i = 1 To sChars.Length
                ' Step 5 
                For j = 1 To tChars.Length

                    ' Step 6 
                    If sChars(i - 1) = tChars(j - 1) Then
                        cost = 0
                    Else
                        cost = 1
                    End If

                    ' Step 7 
                    d(i, j) = System.Math.Min(d(i - 1, j) + 1, System.Math.Min(d(i, j - 1) + 1, d(i - 1, j - 1) + cost))

                    ' An adjacent swap costs one edit. For "ab" against "ba", d(2,2) = d(0,0) + 1
                    ' = 1, where plain Levenshtein would give 2.
                    If i > 1 AndAlso j > 1 AndAlso sChars(i - 1) = tChars(j - 2) AndAlso sChars(i - 2) = tChars(j - 1) Then
                        d(i, j) = System.Math.Min(d(i, j), d(i - 2, j - 2) + cost)
                    End If
                Next
            Next

            ' Step 8 
            Return d(sChars.Length, tChars.Length)
        End Function

        ''' <summary>
        ''' gibt alle wörter zurück, die eine gewisse anzahl an buchstaben mit dem
        ''' zubestimmenden 'word' gemeinsam haben.
        ''' </summary>
        Public Shared Function Search(word As String, wordList As List(Of String), fuzzyness As Double) As List(Of String)
            Dim output As New List(Of String)
            For Each w As String In wordList
                Dim leven_distance As Integer = LevenshteinDistance(word, w)
                ' Dividing by the longer length scales similarity to between 0 and 1. "house"
                ' against "mouse" has distance 1 over 5, which gives 0.8. When both words are
                ' empty, 0/0 is NaN, which fails the comparison, so the word is not added.
                Dim denominator As Integer = Math.Max(word.Length, w.Length)
                Dim value As Double = 1.0 - (leven_distance / denominator)
                If value >= fuzzyness Then
                    output.Add(w)
                End If
            Next
            Return output
        End Function


    End Class

End Class
