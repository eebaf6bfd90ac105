' Maps forms and controls to help topics through one shared XML document, then opens those topics
' in a compiled help file or under a web help location. The document has a "doc" root holding
' "chm" and "web" values plus "entry" elements with form, control, topic and anchor children.
' InitHelp must run first, because it fills the shared mapping and the two help locations that
' every other method reads. GetTopic resolves lookups for ShowHelp, while EditMap and addMap
' change entries and EditMap writes them back to the map file. All state is Shared, so a process
' holds only one mapping at a time.
Imports System.Text.RegularExpressions

Public Class cls_MKHelp

    ''' <summary>
    ''' When True, ShowHelp shows a message box at each step, naming the branch (C1 to C8) that it
    ''' takes.
    ''' </summary>
    Public Shared m_Debug_HelpCall As Boolean = False

    ''' <summary>
    ''' Set by InitHelp to the startup folder plus the "chm" value; ShowHelp does nothing while this
    ''' is Nothing.
    ''' </summary>
    Public Shared m_HelpFileLocation As String
    ''' <summary>
    ''' Every lookup and edit works on this single instance, which is expected to have a "doc" root.
    ''' </summary>
    Public Shared m_XMLMappings As Xml.XmlDocument
    Public Shared m_XMLMapFileLocation As String
    ''' <summary>
    ''' When True, ShowHelp treats the mapping as usable only if the map file exists on disk.
    ''' </summary>
    Public Shared m_UseMapFile As Boolean
    Public Shared m_UseWebHelp As Boolean
    ''' <summary>
    ''' Topic names and "index.html" are appended to this directly, so it must already end with its
    ''' separator.
    ''' </summary>
    Public Shared m_WebHelpLocation As String

    ''' <summary>
    ''' Cache for GetHTMLDocuments; it is valid only while the help file's last write time still
    ''' equals _CHMDate.
    ''' </summary>
    Public Shared _HTMLDocuments As String()
    Public Shared _CHMDate As DateTime

    ''' <summary>
    ''' Scans only direct children, and if several share the name, the last one wins. Returns ""
    ''' when none matches or the match is empty, otherwise the first child's Value, which is Nothing
    ''' when that child is an element.
    ''' </summary>
    Public Shared Function getXMLDataValue(xmlNode As Xml.XmlNode, sDataName As String) As String
        Dim sRes As String = ""

        Dim oNode As Xml.XmlNode
        For Each oNode In xmlNode.ChildNodes
            If oNode.Name = sDataName Then
                If oNode.HasChildNodes Then
                    sRes = oNode.FirstChild.Value
                End If
            End If
        Next

        Return sRes
    End Function


    ''' <summary>
    ''' Checks direct children only, not deeper descendants, and returns the first match.
    ''' </summary>
    Public Shared Function getXMLChildNodeByName(xmlNode As Xml.XmlNode, sName As String) As Xml.XmlNode
        Dim oChildNode As Xml.XmlNode

        For Each oChildNode In xmlNode.ChildNodes
            If oChildNode.Name = sName Then
                Return oChildNode
            End If
        Next

        Return Nothing
    End Function

    ''' <summary>
    ''' True as soon as one direct child has the name, even if that child is empty.
    ''' </summary>
    Public Shared Function isXMLDataAvailable(xmlNode As Xml.XmlNode, sDataName As String) As Boolean
        Dim oNode As Xml.XmlNode
        For Each oNode In xmlNode.ChildNodes
            If Not oNode.Name = sDataName Then
                Continue For
            End If
            Return True
        Next
        Return False
    End Function

    ''' <summary>
    ''' Builds an entry whose four elements each hold a text node, then appends it under "doc". It
    ''' neither saves nor checks for an existing entry with the same form and control. It returns
    ''' False when no document is loaded or when any step throws, for example when there is no "doc"
    ''' root.
    ''' </summary>
    Public Shared Function addMap(sFormName As String, sControlName As String, sTopic As String, sAnker As String) As Boolean
        If m_XMLMappings IsNot Nothing Then
            Try
                Dim nNew As Xml.XmlNode = m_XMLMappings.CreateNode(Xml.XmlNodeType.Element, "entry", "")

                Dim nFormName_Root As Xml.XmlNode = m_XMLMappings.CreateNode(Xml.XmlNodeType.Element, "form", "")
                Dim nFormName_Txt As Xml.XmlNode = m_XMLMappings.CreateNode(Xml.XmlNodeType.Text, "", "")
                nFormName_Txt.Value = sFormName
                nFormName_Root.AppendChild(nFormName_Txt)
                nNew.AppendChild(nFormName_Root)

                Dim nControlName_Root As Xml.XmlNode = m_XMLMappings.CreateNode(Xml.XmlNodeType.Element, "control", "")
                Dim nControlName_Txt As Xml.XmlNode = m_XMLMappings.CreateNode(Xml.XmlNodeType.Text, "", "")
                nControlName_Txt.Value = sControlName
                nControlName_Root.AppendChild(nControlName_Txt)
                nNew.AppendChild(nControlName_Root)

                Dim nTopic_Root As Xml.XmlNode = m_XMLMappings.CreateNode(Xml.XmlNodeType.Element, "topic", "")
                Dim nTopic_Txt As Xml.XmlNode = m_XMLMappings.CreateNode(Xml.XmlNodeType.Text, "", "")
                nTopic_Txt.Value = sTopic
                nTopic_Root.AppendChild(nTopic_Txt)
                nNew.AppendChild(nTopic_Root)

                Dim nAnchor_Root As Xml.XmlNode = m_XMLMappings.CreateNode(Xml.XmlNodeType.Element, "anchor", "")
                Dim nAnchor_Txt As Xml.XmlNode = m_XMLMappings.CreateNode(Xml.XmlNodeType.Text, "", "")
                nAnchor_Txt.Value = sAnker
                nAnchor_Root.AppendChild(nAnchor_Txt)
                nNew.AppendChild(nAnchor_Root)

                m_XMLMappings.SelectSingleNode("doc").AppendChild(nNew)

                Return True
            Catch ex As Exception

            End Try
        End If

        Return False
    End Function

    ''' <summary>
    ''' With bUseMapFile False, the given document is used as is and m_XMLMapFileLocation keeps its
    ''' earlier value. With True, the file is loaded only if it exists.
    ''' </summary>
    Public Shared Sub InitHelp(xmlContent As Xml.XmlDocument, sXMLMapFileLocation As String, bUseMapFile As Boolean)
        m_UseMapFile = bUseMapFile
        If bUseMapFile = False Then
            m_XMLMappings = xmlContent
            'Load Data
            m_HelpFileLocation = Application.StartupPath & "\" & getXMLDataValue(m_XMLMappings.SelectSingleNode("doc"), "chm")
            m_WebHelpLocation = getXMLDataValue(m_XMLMappings.SelectSingleNode("doc"), "web")
        Else
            m_XMLMapFileLocation = sXMLMapFileLocation
            If Not m_XMLMapFileLocation Is Nothing Then
                If System.IO.File.Exists(m_XMLMapFileLocation) = True Then
                    ' Created before Load, so a failed load leaves an empty document instead of
                    ' Nothing, and both help locations keep their earlier values.
                    m_XMLMappings = New Xml.XmlDocument
                    Try
                        m_XMLMappings.Load(m_XMLMapFileLocation)

                        'Load Data
                        m_HelpFileLocation = Application.StartupPath & "\" & getXMLDataValue(m_XMLMappings.SelectSingleNode("doc"), "chm")
                        m_WebHelpLocation = getXMLDataValue(m_XMLMappings.SelectSingleNode("doc"), "web")
                    Catch ex As Exception

                    End Try
                End If
            End If
        End If

        ' Always reset here, so UseWebHelp must be called after InitHelp.
        m_UseWebHelp = False
    End Sub

    ''' <summary>
    ''' Leaves the flag unchanged and returns False unless the loaded mapping has a non-empty "web"
    ''' value under "doc". Only then is the requested value stored.
    ''' </summary>
    Public Shared Function UseWebHelp(bUseWebHelp) As Boolean
        If m_XMLMappings Is Nothing Then Return False
        If m_XMLMappings.SelectSingleNode("doc") Is Nothing Then Return False
        If getXMLDataValue(m_XMLMappings.SelectSingleNode("doc"), "web") Is Nothing Then Return False
        If getXMLDataValue(m_XMLMappings.SelectSingleNode("doc"), "web") = "" Then Return False

        m_UseWebHelp = bUseWebHelp

        Return True
    End Function

    ''' <summary>
    ''' Writes a new map file with the "doc" root and empty "chm" and "web" elements and loads it.
    ''' Their empty CDATA children survive a reload, so callers can replace each element's child.
    ''' </summary>
    Public Shared Function CreateMapFile() As Boolean
        ' Needs a map file location from an earlier InitHelp call. It overwrites any existing
        ' file, replaces the loaded mapping, and does not touch the help locations. Save or Load
        ' errors propagate to the caller.
        If m_XMLMapFileLocation Is Nothing Then Return False
        Dim xDoc As New Xml.XmlDocument
        Dim nRoot As Xml.XmlNode = xDoc.AppendChild(xDoc.CreateElement("doc"))
        For Each sName As String In {"chm", "web"}
            nRoot.AppendChild(xDoc.CreateElement(sName)).AppendChild(xDoc.CreateCDataSection(""))
        Next
        xDoc.Save(m_XMLMapFileLocation)
        m_XMLMappings = New Xml.XmlDocument
        m_XMLMappings.Load(m_XMLMapFileLocation)
        Return True
    End Function

    ''' <summary>
    ''' Reads the whole help file as text and collects every "/name.htm" or "/name.html" whose name
    ''' has only word characters, without the slash. For example, "x/intro.html" yields
    ''' "intro.html". Duplicates are kept in order. Returns Nothing when the file is missing or
    ''' nothing matches; in the no-match case the old cache is left as it was.
    ''' </summary>
    Public Shared Function GetHTMLDocuments() As String()
        Dim asRes As String()

        If m_HelpFileLocation Is Nothing Then
            Return Nothing
        End If

        If Not IO.File.Exists(m_HelpFileLocation) Then
            Return Nothing
        End If

        Dim fInf As New IO.FileInfo(m_HelpFileLocation)

        If Not _HTMLDocuments Is Nothing Then
            ' An unset Date is 0001-01-01, so this test also rules out a cache that was never
            ' filled.
            If _CHMDate > New Date(2000, 1, 1) Then
                If fInf.LastWriteTime = _CHMDate Then
                    Return _HTMLDocuments
                End If
            End If
        End If

        Dim sr As New IO.StreamReader(m_HelpFileLocation)
        Dim sHelpContent As String = sr.ReadToEnd
        sr.Close()

        'Regex-Pattern
        Dim rePattern As New System.Text.RegularExpressions.Regex("/(\w+\.html?)")
        Dim mc As MatchCollection = rePattern.Matches(sHelpContent)

        If mc.Count > 0 Then
            ReDim asRes(mc.Count - 1)
            For i = 0 To mc.Count - 1
                asRes(i) = mc(i).Groups(1).ToString
            Next
            _HTMLDocuments = asRes
            _CHMDate = fInf.LastWriteTime
            Return _HTMLDocuments
        Else
            Return Nothing
        End If
    End Function

    ''' <summary>
    ''' Scans every "entry" in the document and compares form and control exactly. The default
    ''' control "" matches entries whose control element is empty or missing. Topic "orders.htm"
    ''' with anchor "filter" gives "orders.htm#filter", and an empty anchor gives just the topic.
    ''' </summary>
    Public Shared Function GetTopic(sFormName As String, Optional sControlName As String = "") As String
        Dim sRes As String = ""
        Dim xnList As Xml.XmlNodeList
        If m_XMLMappings Is Nothing Then Return sRes
        xnList = m_XMLMappings.GetElementsByTagName("entry")

        For Each nctlLst As Xml.XmlNode In xnList
            If getXMLDataValue(nctlLst, "form") = sFormName Then
                If getXMLDataValue(nctlLst, "control") = sControlName Then
                    If isXMLDataAvailable(nctlLst, "topic") Then
                        ' Appends rather than assigns, so several matching entries produce their
                        ' topics joined into one string.
                        sRes &= getXMLDataValue(nctlLst, "topic")
                        If getXMLDataValue(nctlLst, "anchor") <> "" Then
                            sRes &= "#" & (getXMLDataValue(nctlLst, "anchor"))
                        End If
                    End If
                End If
            End If
        Next
        Return sRes
    End Function

    ''' <summary>
    ''' Updates or deletes the first entry with a matching form and control that has a topic child;
    ''' if no such entry exists, it adds a new one. Each path saves to m_XMLMapFileLocation. Returns
    ''' False only when no document is loaded or addMap fails.
    ''' </summary>
    Public Shared Function EditMap(sFormName As String, sControlName As String, sTopic As String, sAnker As String, bDelete As Boolean) As Boolean
        If m_XMLMappings IsNot Nothing Then
            Dim xnList As Xml.XmlNodeList
            xnList = m_XMLMappings.GetElementsByTagName("entry")

            ' Each branch returns right after changing the document, so the loop never continues
            ' over a node list it has just altered.
            For Each nctlLst As Xml.XmlNode In xnList
                If getXMLDataValue(nctlLst, "form") = sFormName Then
                    If getXMLDataValue(nctlLst, "control") = sControlName Then
                        If isXMLDataAvailable(nctlLst, "topic") Then
                            'Topic gefunden, löschen oder updaten

                            If bDelete Then
                                Try
                                    nctlLst.ParentNode.RemoveChild(nctlLst)
                                Catch ex As Exception

                                End Try
                                m_XMLMappings.Save(m_XMLMapFileLocation)
                                Return True
                            End If

                            Dim nTopic_Root As Xml.XmlNode = m_XMLMappings.CreateNode(Xml.XmlNodeType.Element, "topic", "")
                            Dim nTopic_Txt As Xml.XmlNode = m_XMLMappings.CreateNode(Xml.XmlNodeType.Text, "", "")
                            nTopic_Txt.Value = sTopic
                            nTopic_Root.AppendChild(nTopic_Txt)
                            ' isXMLDataAvailable has already confirmed that a "topic" child exists
                            ' to be replaced.
                            nctlLst.ReplaceChild(nTopic_Root, nctlLst.SelectSingleNode("topic"))

                            Dim nAnchor_Root As Xml.XmlNode = m_XMLMappings.CreateNode(Xml.XmlNodeType.Element, "anchor", "")
                            Dim nAnchor_Txt As Xml.XmlNode = m_XMLMappings.CreateNode(Xml.XmlNodeType.Text, "", "")
                            nAnchor_Txt.Value = sAnker
                            nAnchor_Root.AppendChild(nAnchor_Txt)
                            ' Entries stored without an anchor get one appended instead of
                            ' replaced.
                            If nctlLst.SelectSingleNode("anchor") Is Nothing Then nctlLst.AppendChild(nAnchor_Root) Else nctlLst.ReplaceChild(nAnchor_Root, nctlLst.SelectSingleNode("anchor"))

                            m_XMLMappings.Save(m_XMLMapFileLocation)
                            Return True
                        End If

                    End If

                End If
            Next

            ' An entry lacking a topic child is never matched above, so a new entry is added
            ' beside it.
            If addMap(sFormName, sControlName, sTopic, sAnker) Then
                m_XMLMappings.Save(m_XMLMapFileLocation)
                Return True
            End If
        End If

        Return False
    End Function

    ''' <summary>
    ''' Needs a help file path, plus either web help or an existing compiled help file. If the
    ''' mapping is unusable, it opens the start page. Otherwise it looks up the control's topic,
    ''' falling back to the form's topic.
    ''' </summary>
    Public Shared Sub ShowHelp(Optional sFormName As String = "", Optional sControlName As String = "")

        If m_Debug_HelpCall = True Then
            MessageBox.Show("HelpCall 00 - Start" & vbNewLine & vbNewLine & "Helpfile: '" & cls_MKTypeConverter.NZ(m_HelpFileLocation, "<null>") & vbNewLine &
                            "UseWebHelp: '" & cls_MKTypeConverter.NZ(Of Boolean)(m_UseWebHelp, False) & vbNewLine &
                            "UseMapFile: '" & cls_MKTypeConverter.NZ(Of Boolean)(m_UseMapFile, False) & vbNewLine &
                            "XMLMapFileLocation: '" & cls_MKTypeConverter.NZ(m_XMLMapFileLocation, "<null>"))
        End If

        If Not m_HelpFileLocation Is Nothing Then
            If m_UseWebHelp = True OrElse System.IO.File.Exists(m_HelpFileLocation) = True Then
                If m_Debug_HelpCall = True Then
                    MessageBox.Show("HelpCall 01 - Datei definiert, Datei gefunden OK")
                End If

                If m_UseMapFile = True And m_XMLMapFileLocation Is Nothing OrElse (m_UseMapFile = True And System.IO.File.Exists(m_XMLMapFileLocation) = False) Then
                End If

                ' With a map file, the mapping counts as valid only if the file exists; without
                ' one, a loaded document is enough.
                Dim bMapInvalid As Boolean = False
                If m_UseMapFile = True Then
                    If m_XMLMapFileLocation Is Nothing Then
                        bMapInvalid = True
                    ElseIf System.IO.File.Exists(m_XMLMapFileLocation) = False Then
                        bMapInvalid = True
                    End If
                Else
                    If m_XMLMappings Is Nothing Then
                        bMapInvalid = True
                    End If
                End If

                If bMapInvalid = True Then
                    If m_Debug_HelpCall = True Then
                        MessageBox.Show("HelpCall - Keine Verknüpfung!")
                    End If
                    If m_UseWebHelp = False Then
                        If m_Debug_HelpCall = True Then
                            MessageBox.Show("HelpCall C1 - Call ShowHelp")
                        End If
                        Help.ShowHelp(Nothing, m_HelpFileLocation)
                    Else
                        If m_Debug_HelpCall = True Then
                            MessageBox.Show("HelpCall C2 - Call ShowHelp")
                        End If
                        ' The web start page is always the web location followed by "index.html".
                        Help.ShowHelp(Nothing, m_WebHelpLocation & "index.html")
                    End If
                    Exit Sub
                End If

                ' For example, if GetTopic("frmMain", "btnSave") returns "", then
                ' GetTopic("frmMain") matches the form-level entry whose control is empty.
                Dim sTopic As String = GetTopic(sFormName, sControlName)
                If sTopic = "" Then
                    sTopic = GetTopic(sFormName)
                End If

                If m_Debug_HelpCall = True Then MessageBox.Show("HelpCall - Topic = '" & cls_MKTypeConverter.NZ(sTopic, "<null>") & "'")

                Try
                    If Not sTopic = "" Then
                        If m_UseWebHelp = False Then
                            If m_Debug_HelpCall = True Then
                                MessageBox.Show("HelpCall C3 - Call ShowHelp")
                            End If
                            ' The compiled help viewer receives the whole topic string, anchor
                            ' included.
                            Help.ShowHelp(Nothing, m_HelpFileLocation, HelpNavigator.Topic, sTopic)
                        Else
                            If m_Debug_HelpCall = True Then
                                MessageBox.Show("HelpCall C4 - Call ShowHelp")
                            End If
                            ' For web help the anchor is dropped: "orders.htm#filter" opens the
                            ' web location followed by "orders.htm".
                            Help.ShowHelp(Nothing, m_WebHelpLocation & sTopic.Split("#"c)(0))
                        End If
                    Else
                        If m_UseWebHelp = False Then
                            If m_Debug_HelpCall = True Then
                                MessageBox.Show("HelpCall C5 - Call ShowHelp")
                            End If
                            Help.ShowHelp(Nothing, m_HelpFileLocation)
                        Else
                            If m_Debug_HelpCall = True Then
                                MessageBox.Show("HelpCall C6 - Call ShowHelp")
                            End If
                            Help.ShowHelp(Nothing, m_WebHelpLocation & "index.html")
                        End If
                    End If
                Catch ex As Exception
                    If m_Debug_HelpCall = True Then
                        MessageBox.Show("HelpCall Exception" & vbNewLine & ex.Message)
                    End If
                    ' If opening the topic throws, this falls back to the start page, and a second
                    ' failure is ignored without any message.
                    Try
                        If m_UseWebHelp = False Then
                            If m_Debug_HelpCall = True Then
                                MessageBox.Show("HelpCall C7 - Call ShowHelp")
                            End If
                            Help.ShowHelp(Nothing, m_HelpFileLocation)
                        Else
                            If m_Debug_HelpCall = True Then
                                MessageBox.Show("HelpCall C8 - Call ShowHelp")
                            End If
                            Help.ShowHelp(Nothing, m_WebHelpLocation & "index.html")
                        End If
                    Catch ex1 As Exception

                    End Try
                End Try
            End If
        End If
    End Sub

End Class
