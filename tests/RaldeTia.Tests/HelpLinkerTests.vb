''' <summary>
''' Drives the help-link editor form against a map file and a help file in a fresh temporary folder,
''' after pointing the shared cls_MKHelp locations there. Adding, changing and deleting form and
''' control links is checked through the messages the closer collects and by reloading the map from
''' disk. Base settings are saved through a second dialog that opens modally inside the button
''' click. An Idle handler fills in that dialog and confirms it, and it is attached only for the
''' duration of the click.
''' </summary>
Public Class HelpLinkerTests
  Private Shared Function OnDisk(path As String) As Xml.XmlDocument
    Dim doc As New Xml.XmlDocument()
    doc.Load(path)
    Return doc
  End Function

  ''' <summary>
  ''' Read by the Idle handler while the modal settings dialog is open.
  ''' </summary>
  Private Shared NewHelpURL As String

  Private Shared Sub SaveBaseSettings(frm As Form, url As String)
    NewHelpURL = url
    AddHandler Application.Idle, AddressOf AnswerNewHelp
    DialogCloser.Find(Of ctl_MKDXSimpleButton)(frm, "ddbGrundeinstellungen").PerformClick()
    RemoveHandler Application.Idle, AddressOf AnswerNewHelp
  End Sub

  ''' <summary>
  ''' Fills the URL field of the first visible frm_DDNewHelp and confirms it, handling one dialog
  ''' per idle pass.
  ''' </summary>
  Private Shared Sub AnswerNewHelp(sender As Object, e As EventArgs)
    For Each f As Form In Application.OpenForms
      If TypeOf f Is frm_DDNewHelp AndAlso f.Visible Then
        DialogCloser.Find(Of ctl_MKDXTextEdit)(f, "ddtbURL").Text = NewHelpURL
        DialogCloser.Find(Of ctl_MKDXSimpleButton)(f, "ddbOK").PerformClick()
        Return
      End If
    Next
  End Sub

  <Fact>
  Public Sub HelpLinker_Creates_Map_Edits_Links_And_Base_Settings()
    Dim dir As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
    Directory.CreateDirectory(dir)
    Dim map As String = Path.Combine(dir, "map.xml")
    cls_MKHelp.m_XMLMapFileLocation = map
    cls_MKHelp.m_XMLMappings = New Xml.XmlDocument()
    cls_MKHelp.m_HelpFileLocation = Path.Combine(dir, "help.chm")
    ' The two topic names written here are the ones chosen in the lookups below.
    File.WriteAllText(cls_MKHelp.m_HelpFileLocation, "::/intro.htm ::/page.htm")
    Dim oldDir As String = Directory.GetCurrentDirectory()
    ' The working directory is switched here and restored in Finally, so a failing assertion does
    ' not leave it changed.
    Directory.SetCurrentDirectory(dir)
    Try
      Using closer As New DialogCloser(), frm As New frm_DDHelpLinker("frm_A", "btn_B")
        Assert.True(File.Exists(map))   ' created by CreateMapFile
        frm.Show()
        Application.DoEvents()
        Dim formTopic = DialogCloser.Find(Of ctl_MKDXLookupEdit)(frm, "ddcbForm_Topic")
        Dim ctlTopic = DialogCloser.Find(Of ctl_MKDXLookupEdit)(frm, "ddcbFormControl_Topic")
        DialogCloser.Find(Of ctl_MKDXSimpleButton)(frm, "ddbForm_Add").PerformClick()
        ' Adding with no topic chosen is refused with a message.
        Assert.Contains("Kein Topic gewählt, Abbruch.", closer.Texts)

        formTopic.EditValue = "intro.htm"
        DialogCloser.Find(Of ctl_MKDXTextEdit)(frm, "ddtbForm_Anker").Text = "sec1"
        DialogCloser.Find(Of ctl_MKDXSimpleButton)(frm, "ddbForm_Add").PerformClick()
        Assert.Contains("Verknüpfung erfolgreich hinzugefügt.", closer.Texts)
        ' The anchor is appended after #, so topic intro.htm with anchor sec1 maps to
        ' intro.htm#sec1. After the add, the button switches to changing the existing link.
        Assert.Equal("intro.htm#sec1", cls_MKHelp.GetTopic("frm_A"))
        Assert.Equal("Ändern", DialogCloser.Find(Of ctl_MKDXSimpleButton)(frm, "ddbForm_Add").Text)

        formTopic.EditValue = "page.htm"
        DialogCloser.Find(Of ctl_MKDXSimpleButton)(frm, "ddbForm_Add").PerformClick()
        Assert.Contains("Verknüpfung erfolgreich geändert.", closer.Texts)
        Assert.Equal("page.htm", OnDisk(map).SelectSingleNode("doc/entry[form='frm_A']/topic").InnerText)

        ctlTopic.EditValue = "intro.htm"
        DialogCloser.Find(Of ctl_MKDXSimpleButton)(frm, "ddbFormControl_Add").PerformClick()
        Assert.Equal("intro.htm", OnDisk(map).SelectSingleNode("doc/entry[control='btn_B']/topic").InnerText)
        ctlTopic.EditValue = "page.htm"
        DialogCloser.Find(Of ctl_MKDXSimpleButton)(frm, "ddbFormControl_Add").PerformClick()
        Assert.Equal("page.htm", OnDisk(map).SelectSingleNode("doc/entry[control='btn_B']/topic").InnerText)
        DialogCloser.Find(Of ctl_MKDXSimpleButton)(frm, "ddbFormControl_Del").PerformClick()
        Assert.Null(OnDisk(map).SelectSingleNode("doc/entry[control='btn_B']"))
        DialogCloser.Find(Of ctl_MKDXSimpleButton)(frm, "ddbForm_Del").PerformClick()
        Assert.Contains("Verknüpfung erfolgreich gelöscht.", closer.Texts)
        Assert.Equal(0, OnDisk(map).GetElementsByTagName("entry").Count)

        SaveBaseSettings(frm, "http://localhost/help/")
        Dim saved As Xml.XmlDocument = OnDisk(map)
        ' The chm entry stores only the file name of the help file location.
        Assert.Equal("help.chm", saved.SelectSingleNode("doc/chm").InnerText)
        Assert.Equal("http://localhost/help/", saved.SelectSingleNode("doc/web").InnerText)
        SaveBaseSettings(frm, "")   ' an empty URL leaves the web element empty once the map is reloaded
        cls_MKHelp.m_XMLMappings.Load(map)
        SaveBaseSettings(frm, "http://localhost/other/")
        Assert.Equal("http://localhost/other/", OnDisk(map).SelectSingleNode("doc/web").InnerText)
      End Using
    Finally
      Directory.SetCurrentDirectory(oldDir)
    End Try
  End Sub
End Class
