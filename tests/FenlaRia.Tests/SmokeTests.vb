Public Class SmokeTests
  <Fact>
  Public Sub Md5()
    Assert.Equal("900150983cd24fb0d6963f7d28e17f72", cls_MKCryptography.Get_MD5("abc").ToLower())
  End Sub
End Class
