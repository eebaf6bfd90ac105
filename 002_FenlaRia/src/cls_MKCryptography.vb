Imports System.Security
Imports System.Security.Cryptography 'imports Cryptography-Namespace

Public Class cls_MKCryptography
    '' LINKS: Beinhaltet verschiedene Verschlüsselungs-Funktionen.

    Public Shared Function Get_MD5(ByVal sInput As String) As String
        Dim md5 As New MD5CryptoServiceProvider    'Instance of MD5...
        Dim b1() As Byte    'Bytes of the input-string...
        Dim b2() As Byte    'Bytes of the crypted string...
        Dim sReturn As String = ""      'The crypted string...
        Dim sh As String = ""      'Output of Hexadecimal String...

        ' ASCII encoding turns every non-ASCII character into "?", so such inputs can give the
        ' same hash.
        b1 = System.Text.Encoding.ASCII.GetBytes(sInput)    'Getting the bytes of input...
        b2 = md5.ComputeHash(b1)    'Crypting the Bytes...

        'Building the output-string by looping through the crypted bytes...
        For i As Integer = 0 To b2.Length - 1
            ' Hex drops leading zeros, so each byte is padded to two digits; the 16-byte hash
            ' gives 32 uppercase hex characters.
            sh = Hex(b2(i))
            If Len(sh) = 1 Then
                sh = "0" & sh
            End If
            sReturn = sReturn & sh
        Next

        Return sReturn  'Returning the crypted string...
    End Function

End Class
