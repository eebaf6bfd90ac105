Imports System.ComponentModel

''' <summary>
''' Each fact calls shared helpers directly; the help fact writes to shared fields of cls_MKHelp,
''' which BaseFormTests also sets, so each test sets the fields it depends on before it uses them.
''' </summary>
Public Class SupportTests
  <Fact>
  Public Sub TypeConverter_Converts_Formats_And_Encodes()
    ' NZ returns the fallback for DBNull, and the generic overload also returns it when the value
    ' won't convert to the type, so "abc" as Integer gives 7.
    Assert.Equal("x", cls_MKTypeConverter.NZ(DBNull.Value, "x"))
    Assert.Equal(7, cls_MKTypeConverter.NZ(Of Integer)("abc", 7))
    Assert.Null(cls_MKTypeConverter.NZ(Nothing))
    ' ConvertTo turns True into 1, parses an enum by its name, and gives Nothing for DBNull rather
    ' than an empty string.
    Assert.Equal(1, cls_MKTypeConverter.ConvertTo(True, GetType(Integer)))
    Assert.Equal(DayOfWeek.Monday, cls_MKTypeConverter.ConvertTo("Monday", GetType(DayOfWeek)))
    Assert.Null(cls_MKTypeConverter.ConvertTo(DBNull.Value, GetType(String)))
    ' isVal is true when the first value equals any of the others, across numeric types (1L
    ' matches 1); Nothing matches the "<NULL>" marker and DBNull matches DBNull.
    Assert.True(cls_MKTypeConverter.isVal(1L, 3, 1))
    Assert.True(cls_MKTypeConverter.isVal(Nothing, "<NULL>"))
    Assert.False(cls_MKTypeConverter.isVal("a", "b"))
    Assert.True(cls_MKTypeConverter.isVal(DBNull.Value, 1, DBNull.Value))

    ' getSQLFormat writes literals: a date with no time part takes the compact 'yyyyMMdd' form, a
    ' date with a time takes the ISO form, quotes in strings are doubled, and an unsupported type
    ' gives an empty string.
    Assert.Equal("NULL", cls_MKTypeConverter.getSQLFormat(DBNull.Value))
    Assert.Equal("1", cls_MKTypeConverter.getSQLFormat(True))
    Assert.Equal("'20240305'", cls_MKTypeConverter.getSQLFormat(New Date(2024, 3, 5)))
    Assert.Equal("'2024-03-05T10:20:30'", cls_MKTypeConverter.getSQLFormat(New Date(2024, 3, 5, 10, 20, 30)))
    Assert.Equal("2.5", cls_MKTypeConverter.getSQLFormat(2.5D))
    Assert.Equal("'O''Brien'", cls_MKTypeConverter.getSQLFormat("O'Brien"))
    Assert.Equal("", cls_MKTypeConverter.getSQLFormat(New Object))
    ' getSQLParameter joins the formatted values with ", ", writing Nothing as NULL, and gives ""
    ' when there are no arguments.
    Assert.Equal("1, NULL, 'a'", cls_MKTypeConverter.getSQLParameter(1, Nothing, "a"))
    Assert.Equal("", cls_MKTypeConverter.getSQLParameter())

    ' The array holds one value of each supported type, a string with a semicolon in it, and a
    ' Nothing; reading each back by index must give an equal value of the same type.
    Dim values() As Object = {True, New Date(2024, 3, 5, 1, 2, 3), CByte(4), 2.5D, 1.25, 5, 6L, CShort(7), 1.5F, "x"c, "a;b", Nothing}
    Dim s As String = cls_MKTypeConverter.setParameterToString(values)
    ' For this mix of values the string starts with the fixed header shown here; for simple
    ' values, as tested below, the header is "1;" followed by type-tagged items.
    Assert.StartsWith("7sem#&!;", s)
    For i As Integer = 0 To values.Length - 1
      Assert.Equal(values(i), cls_MKTypeConverter.getParameterFromString(s, i))
    Next
    Assert.Equal("1;Int:5;Str:a", cls_MKTypeConverter.setParameterToString(5, "a"))
    ' An index past the last stored value returns Nothing instead of throwing.
    Assert.Null(cls_MKTypeConverter.getParameterFromString(s, 99))

    ' Min and Max use the type's own ordering, so strings compare as text; an empty argument list
    ' throws ArgumentException.
    Assert.Equal(2, cls_MKTypeConverter.Min(5, 2, 9))
    Assert.Equal("z", cls_MKTypeConverter.Max("a", "z", "m"))
    Assert.Throws(Of ArgumentException)(Function() cls_MKTypeConverter.Min(Of Integer)())
    ' StrConcat gives "" as soon as any part is DBNull.
    Assert.Equal("ab", cls_MKTypeConverter.StrConcat("a", "b"))
    Assert.Equal("", cls_MKTypeConverter.StrConcat("a", DBNull.Value))
    ' ConvertFirstColumnToArray reads the first column of each row, in row order.
    Dim dt As New DataTable
    dt.Columns.Add("v")
    dt.Rows.Add("p") : dt.Rows.Add("q")
    Assert.Equal(New Object() {"p", "q"}, cls_MKTypeConverter.ConvertFirstColumnToArray(dt))
  End Sub

  <Fact>
  Public Sub StringSupport_Cleans_Encodes_Decodes_And_Searches()
    ' Clean_Right and Clean_Left remove a suffix or prefix only when it is present; a prefix
    ' longer than the text leaves the text as it is.
    Assert.Equal("abc", cls_MKStringSupport.Clean_Right("abc.txt", ".txt"))
    Assert.Equal("txt", cls_MKStringSupport.Clean_Left("abc.txt", "abc."))
    Assert.Equal("a", cls_MKStringSupport.Clean_Left("a", "abc"))
    ' CharToBitstring gives the eight bits of the character code with the most significant bit
    ' first: "A" is 65, which is 01000001.
    Assert.Equal("01000001", cls_MKStringSupport.CharToBitstring("A"c))
    Assert.Equal("Hi", cls_MKStringSupport.BitstringToString(cls_MKStringSupport.StringToBitstring("Hi")))
    ' 3725 seconds is 1 hour (3600) plus 2 minutes (120) plus 5 seconds, and each part is padded
    ' to two digits.
    Assert.Equal("01h 02m 05s", cls_MKStringSupport.GetTimeString(3725))
    Assert.Equal("a_b", cls_MKStringSupport.GetCleanFileName("a/b"))
    ' HTMLDecode drops the head and its style, strips the tags, decodes entities, and turns a
    ' paragraph end and a <br/> into CrLf.
    Assert.Equal("Tom & Jerry" & vbCrLf & "second" & vbCrLf & "third",
                 cls_MKStringSupport.HTMLDecode("<html><head><style>p {}</style></head><body><p>Tom &amp; <b>Jerry</b></p>second<br/>third</body></html>"))
    Assert.Equal("x-y-z", cls_MKStringSupport.MultiReplace("x.y,z", {"."c, ","c}, "-"c))
    ' Ensure_CrLf turns each lone LF or CR into CrLf and leaves an existing CrLf unchanged.
    Assert.Equal("a" & vbCrLf & "b" & vbCrLf & "c" & vbCrLf, cls_MKStringSupport.Ensure_CrLf("a" & vbLf & "b" & vbCr & "c" & vbCrLf))
    ' A swap of two neighbouring letters is expected to cost 1, where plain Levenshtein would
    ' count two substitutions; kitten to sitting stays at 3 (two substitutions and one insertion).
    Assert.Equal(1, cls_MKStringSupport.FuzzySearch.LevenshteinDistance("ab", "ba"))
    Assert.Equal(3, cls_MKStringSupport.FuzzySearch.LevenshteinDistance("kitten", "sitting"))
    ' Search keeps the candidates that reach the 0.9 similarity threshold, in input order: one
    ' swapped letter in a 13-letter name still passes, and an unrelated word does not.
    Assert.Equal(New List(Of String) From {"Monkey Island", "Monkey Islnad"},
                 cls_MKStringSupport.FuzzySearch.Search("Monkey Island", New List(Of String) From {"Monkey Island", "Monkey Islnad", "Doom"}, 0.9))
    ' Get_MD5 returns the digest as uppercase hexadecimal.
    Assert.Equal("900150983CD24FB0D6963F7D28E17F72", cls_MKCryptography.Get_MD5("abc"))
  End Sub

  <Fact>
  Public Sub ClientSupport_Positions_And_Lists_Columns()
    ' The Skip column gets no values, so its cells stay DBNull; it exists only so that it can be
    ' excluded below.
    Dim dt As New DataTable
    dt.Columns.Add("Id", GetType(Integer)) : dt.Columns.Add("Name") : dt.Columns.Add("Skip")
    dt.Rows.Add(1, "a") : dt.Rows.Add(2, "b") : dt.Rows.Add(3, "c")
    Dim bs As New BindingSource(dt, Nothing)
    ' SetBindingSourcePosition moves to the first row whose column matches and returns True; an
    ' unknown column returns False.
    Assert.True(cls_MKClientSupport.SetBindingSourcePosition(bs, "Name", "c"))
    Assert.Equal(2, bs.Position)
    Assert.False(cls_MKClientSupport.SetBindingSourcePosition(bs, "Nope", "c"))
    ' The generic overload compares typed values, so Id 2 lands on position 1.
    cls_MKClientSupport.SetBindingSourcePosition(Of Integer)(bs, "Id", 2)
    Assert.Equal(1, bs.Position)
    Assert.Equal(-1, cls_MKClientSupport.GetBindingSourcePosition(bs, "Name", "zz"))
    ' ListColumnNames puts each name in brackets, puts a tab and a comma before every name after
    ' the first, and ends each one with a space and CrLf; the second array excludes columns, and
    ' the third, when given, keeps only those columns.
    Assert.Equal("[Id] " & vbCrLf & vbTab & ", [Name] " & vbCrLf, cls_MKClientSupport.ListColumnNames(dt, {"Skip"}))
    Assert.Equal("[Name] " & vbCrLf, cls_MKClientSupport.ListColumnNames(dt, Nothing, {"Name"}))
    ' The test host is expected to report itself as a Console application.
    Assert.Equal(cls_MKClientSupport.enm_Application_Type.Console, cls_MKClientSupport.GetApplicationType())
  End Sub

  <Fact>
  Public Sub Help_Maps_Edits_And_Creates()
    Dim dir As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
    Directory.CreateDirectory(dir)
    ' The map file goes into a fresh folder, so CreateMapFile starts from nothing.
    cls_MKHelp.m_XMLMapFileLocation = Path.Combine(dir, "map.xml")
    Assert.True(cls_MKHelp.CreateMapFile())
    Assert.True(File.Exists(cls_MKHelp.m_XMLMapFileLocation))
    ' InitHelp with no document reloads the mappings from the file named here.
    cls_MKHelp.InitHelp(Nothing, cls_MKHelp.m_XMLMapFileLocation, True)
    ' A newly created map already holds a value in chm but has an empty web entry, so web help
    ' stays off.
    Dim chm As Xml.XmlNode = cls_MKHelp.m_XMLMappings.GetElementsByTagName("chm")(0)
    Assert.NotNull(chm.FirstChild)
    Assert.Equal("", cls_MKHelp.getXMLDataValue(cls_MKHelp.m_XMLMappings.SelectSingleNode("doc"), "web"))
    Assert.False(cls_MKHelp.UseWebHelp(True))

    ' The first call adds a form-only entry and the second adds one for a control; the third call
    ' overwrites that control's entry, so only c.htm with anchor top survives.
    Assert.True(cls_MKHelp.EditMap("frm_A", "", "a.htm", "", False))
    Assert.True(cls_MKHelp.EditMap("frm_A", "btn", "b.htm", "sec2", False))
    Assert.True(cls_MKHelp.EditMap("frm_A", "btn", "c.htm", "top", False))
    Assert.True(cls_MKHelp.addMap("frm_B", "", "x.htm", ""))
    cls_MKHelp.InitHelp(Nothing, cls_MKHelp.m_XMLMapFileLocation, True)
    ' GetTopic joins the page and the anchor with "#"; an empty anchor gives the page alone.
    Assert.Equal("c.htm#top", cls_MKHelp.GetTopic("frm_A", "btn"))
    Assert.Equal("a.htm", cls_MKHelp.GetTopic("frm_A"))
    Assert.Equal("", cls_MKHelp.GetTopic("frm_B"))   ' addMap alone does not save
    ' With the last argument True, EditMap removes the entry instead of editing it, so after a
    ' reload the control has no topic.
    Assert.True(cls_MKHelp.EditMap("frm_A", "btn", "", "", True))
    cls_MKHelp.InitHelp(Nothing, cls_MKHelp.m_XMLMapFileLocation, True)
    Assert.Equal("", cls_MKHelp.GetTopic("frm_A", "btn"))

    ' When a document is passed instead of a path, chm and web are read from it; a non-empty web
    ' address makes UseWebHelp true.
    Dim doc As New Xml.XmlDocument
    doc.LoadXml("<doc><chm>help.chm</chm><web>http://localhost/</web></doc>")
    cls_MKHelp.InitHelp(doc, Nothing, False)
    Assert.EndsWith("help.chm", cls_MKHelp.m_HelpFileLocation)
    Assert.True(cls_MKHelp.UseWebHelp(True))
    cls_MKHelp.m_HelpFileLocation = Path.Combine(dir, "help.chm")
    ' GetHTMLDocuments finds the .htm and .html names in the help file's text and returns them in
    ' order without their folders; the bare token zz is ignored.
    File.WriteAllText(cls_MKHelp.m_HelpFileLocation, "xx/intro.htm yy/page_2.html zz")
    Dim docs() As String = cls_MKHelp.GetHTMLDocuments()
    Assert.Equal("intro.htm", docs(0))
    Assert.Equal("page_2.html", docs(1))
    Assert.Equal(2, docs.Length)

    ' This is an older map whose entry has no anchor element; EditMap must still store the anchor,
    ' as the next GetTopic shows.
    File.WriteAllText(Path.Combine(dir, "old.xml"), "<doc><entry><form>frm_C</form><control></control><topic>t.htm</topic></entry></doc>")
    cls_MKHelp.InitHelp(Nothing, Path.Combine(dir, "old.xml"), True)
    Assert.True(cls_MKHelp.EditMap("frm_C", "", "u.htm", "a1", False))   ' an entry saved without an anchor
    Assert.Equal("u.htm#a1", cls_MKHelp.GetTopic("frm_C"))
    ' A file that does not parse leaves help without a web address, so UseWebHelp gives False
    ' instead of the call failing.
    File.WriteAllText(Path.Combine(dir, "old.xml"), "not xml")
    cls_MKHelp.InitHelp(Nothing, Path.Combine(dir, "old.xml"), True)
    Assert.False(cls_MKHelp.UseWebHelp(True))

    ' With no map location set, CreateMapFile returns False.
    cls_MKHelp.m_XMLMapFileLocation = Nothing
    Assert.False(cls_MKHelp.CreateMapFile())
  End Sub

  <Fact>
  Public Sub TypeConverter_Captions_For_The_PropertyGrid()
    ' TypeDescriptor finds the converter for ColumnNameObject, and the same converter also writes
    ' captions for lists of either name type and for TableNameObject.
    Dim tc As TypeConverter = TypeDescriptor.GetConverter(GetType(ColumnNameObject))
    Dim ds As New DataSet
    ' The adapter converter captions a DataSet by its table count and has a separate text for a
    ' DataSet with no tables.
    Assert.Equal("(Leeres Dataset)", New MKBindableTableAdapterTypeConverter().ConvertTo(Nothing, Nothing, ds, GetType(String)))
    ds.Tables.Add() : ds.Tables.Add() : ds.Tables.Add()
    Assert.Equal("(3 DataTables)", New MKBindableTableAdapterTypeConverter().ConvertTo(Nothing, Nothing, ds, GetType(String)))
    ' Lists are captioned by their entry count, with distinct texts for one entry and for none; an
    ' object with no name shows a "(New ...)" placeholder.
    Assert.Equal("(1 Eintrag)", tc.ConvertTo(New List(Of ColumnNameObject) From {New ColumnNameObject("a")}, GetType(String)))
    Assert.Equal("(Kein Eintrag)", tc.ConvertTo(New List(Of TableNameObject), GetType(String)))
    Assert.Equal("Col", tc.ConvertTo(New ColumnNameObject("Col"), GetType(String)))
    Assert.Equal("(New Column)", tc.ConvertTo(New ColumnNameObject(), GetType(String)))
    Assert.Equal("(New Table)", tc.ConvertTo(New TableNameObject(), GetType(String)))
  End Sub
End Class
