Imports System.Text.RegularExpressions

''' <summary>
''' Turns HTML into plain text: script and style blocks and all tags are removed, br and the ends
''' of block elements become line breaks, and entities are decoded.
''' </summary>
Public Class cls_MKHTMLtoText
  Public Shared Function ConvertHTMLtoText(ByVal HTML As String) As String
    If HTML Is Nothing Then Return ""
    Dim sText As String = Regex.Replace(HTML, "[\r\n\t]+", " ")
    sText = Regex.Replace(sText, "<(script|style)[^>]*>.*?</\1\s*>", "", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
    sText = Regex.Replace(sText, "<br\s*/?>|</(p|div|h[1-6]|li|tr|table|ul|ol|blockquote|pre|title)\s*>", vbCrLf, RegexOptions.IgnoreCase)
    sText = Regex.Replace(sText, "<[^>]*>", "")
    sText = System.Net.WebUtility.HtmlDecode(sText)
    Return Regex.Replace(sText, " *\r\n *", vbCrLf).Trim(" "c)
  End Function
End Class
