' Lets a user link a form, or a form plus one of its controls, to a help topic with an optional
' anchor, stored in an XML map held in shared fields of cls_MKHelp. The constructors store the
' names and call UpdateComponent. UpdateComponent disables sections that lack names, loads or
' creates the map file, fills both topic dropdowns from the help file's document list, and shows
' any existing link split at "#". Each click handler serves both an add/change button and a delete
' button, asks before overwriting, and passes the choice to cls_MKHelp.EditMap. The settings
' button edits the help file and web URL entries of the loaded map and saves it to disk.
Imports DevExpress.XtraEditors
Imports FenlaRia
Public Class frm_DDHelpLinker
    ''' <summary>
    ''' Form name from the constructor; it stays Nothing with the parameterless constructor, which
    ''' disables both link sections.
    ''' </summary>
    Dim m_FormName As String
    ''' <summary>
    ''' Control name, used only when a form name is also present, since the control link key is
    ''' built from both.
    ''' </summary>
    Dim m_ControlName As String

    ''' <summary>
    ''' Both names remain Nothing here, so UpdateComponent greys out both sections but still loads
    ''' the map and the topic list.
    ''' </summary>
    Public Sub New()
        InitializeComponent()

        UpdateComponent()
    End Sub

    Public Sub New(sFormName As String, sControlName As String)
        InitializeComponent()

        m_FormName = sFormName
        m_ControlName = sControlName

        UpdateComponent()
    End Sub


    ''' <summary>
    ''' Rebuilds the dialog from the current map and help file, and is called again after edits so
    ''' captions and buttons match the map. Each early Exit Sub leaves the later steps undone: no
    ''' topic list, no link status and no preselected values.
    ''' </summary>
    Public Sub UpdateComponent()
        ' A missing name and an empty name are treated alike. Without a form name the control
        ' section is disabled too, because its key needs the form name.
        If m_FormName Is Nothing Or m_FormName = "" Then
            Me.gbForm.Enabled = False
            Me.gbForm.Text = "Verknüpfung mit Form (nicht möglich, kein Form Name erhalten)"
            Me.ddlForm_Quelle.Text = "[nicht möglich]"
            Me.ddcbForm_Topic.Text = "[nicht möglich]"
            Me.ddtbForm_Anker.Text = "[nicht möglich]"

            Me.gbFormControl.Enabled = False
            Me.gbFormControl.Text = "Verknüpfung mit Form und Control (nicht möglich, kein Form Name erhalten)"
            Me.ddlFormControl_Quelle.Text = "[nicht möglich]"
            Me.ddcbFormControl_Topic.Text = "[nicht möglich]"
            Me.ddtbFormControl_Anker.Text = "[nicht möglich]"

        Else
            Me.ddlForm_FormName.Text = m_FormName
            ' With only the control name missing, the form section stays usable and only the
            ' control section is disabled.
            If m_ControlName Is Nothing Or m_ControlName = "" Then
                Me.gbFormControl.Enabled = False
                Me.gbFormControl.Text = "Verknüpfung mit Form und Control (nicht möglich, kein Control Name erhalten)"
                Me.ddlFormControl_Quelle.Text = "[nicht möglich]"
                Me.ddcbFormControl_Topic.Text = "[nicht möglich]"
                Me.ddtbFormControl_Anker.Text = "[nicht möglich]"
            Else
                ' Shows the control link key as form and control joined by "-", the same format
                ' the confirmation messages use.
                Me.ddlFormControl_FormControlName.Text = m_FormName & "-" & m_ControlName
            End If
        End If


        ' Without a map location nothing below runs, so both dropdowns stay empty.
        If cls_MKHelp.m_XMLMapFileLocation Is Nothing Then
            XtraMessageBox.Show("Map Datei wurde nicht definiert!", "Fehler")
            Exit Sub
        Else
            ' For a missing file, CreateMapFile is asked to create one; if it returns False the
            ' dialog stops here.
            If Not System.IO.File.Exists(cls_MKHelp.m_XMLMapFileLocation) Then
                XtraMessageBox.Show("Es wurde noch keine Map Datei, die die Verlinkungen enthält gefunden, bitte stellen Sie die Grundeinstellungen für eine neue Datei im folgenden Dialog ein.", "Hinweis")
                If Not cls_MKHelp.CreateMapFile() Then
                    XtraMessageBox.Show("Map Datei " & cls_MKHelp.m_XMLMapFileLocation & " konnte nicht erstellt werden!", "Fehler")
                    Exit Sub
                End If
            End If
            ' A map that fails to load ends the refresh silently, without a message.
            Try
                cls_MKHelp.m_XMLMappings.Load(cls_MKHelp.m_XMLMapFileLocation)
            Catch ex As Exception
                Exit Sub
            End Try
        End If

        'Erstellt und Füllst Lookuptable (DataTable)
        Dim dTopicList As New DataTable("Topics")
        ' A single column serves as both display and value member, so EditValue holds the topic
        ' string itself.
        dTopicList.Columns.Add("Topics", GetType(String))


        ' Without a usable help file both add buttons are disabled and the method returns before
        ' the topic list and link status are set.
        If cls_MKHelp.m_HelpFileLocation Is Nothing Then
            XtraMessageBox.Show("Hilfedatei nicht definiert!", "Fehler")
            Me.ddbForm_Add.Enabled = False
            Me.ddbForm_Add.ToolTip = "Kann nicht hinzugefügt werden, da Hilfedatei nicht existiert."
            Me.ddbFormControl_Add.Enabled = False
            Me.ddbFormControl_Add.ToolTip = "Kann nicht hinzugefügt werden, da Hilfedatei nicht existiert."
            Me.ddcbForm_Topic.ToolTip = "Hilfedatei fehlt oder nicht gesetzt."
            Me.ddcbFormControl_Topic.ToolTip = "Hilfedatei fehlt oder nicht gesetzt."
            Exit Sub
        ElseIf Not System.IO.File.Exists(cls_MKHelp.m_HelpFileLocation) Then
            XtraMessageBox.Show("Hilfedatei nicht gefunden: " & cls_MKHelp.m_HelpFileLocation, "Fehler")
            Me.ddbForm_Add.Enabled = False
            Me.ddbForm_Add.ToolTip = "Kann nicht hinzugefügt werden, da Hilfedatei nicht existiert."
            Me.ddbFormControl_Add.Enabled = False
            Me.ddbFormControl_Add.ToolTip = "Kann nicht hinzugefügt werden, da Hilfedatei nicht existiert."
            Me.ddcbForm_Topic.ToolTip = "Hilfedatei fehlt oder nicht gesetzt."
            Me.ddcbFormControl_Topic.ToolTip = "Hilfedatei fehlt oder nicht gesetzt."
            Exit Sub
        Else
            ' Nothing entries and names of three characters or fewer are skipped; for example
            ' "a.h" (length 3) is dropped and "x.htm" (length 5) is kept.
            Dim sTopicList() As String = cls_MKHelp.GetHTMLDocuments
            If sTopicList IsNot Nothing Then
                For i = 0 To sTopicList.Length - 1
                    If Not sTopicList(i) Is Nothing Then
                        If sTopicList(i).Length > 3 Then
                            Dim drNew As DataRow = dTopicList.NewRow()
                            drNew("Topics") = sTopicList(i)
                            dTopicList.Rows.Add(drNew)
                        End If
                    End If
                Next

                ' Both dropdowns share the same DataTable as their source.
                ddcbForm_Topic.Properties.DataSource = dTopicList
                ddcbForm_Topic.Properties.DisplayMember = "Topics"
                ddcbForm_Topic.Properties.ValueMember = "Topics"

                ddcbFormControl_Topic.Properties.DataSource = dTopicList
                ddcbFormControl_Topic.Properties.DisplayMember = "Topics"
                ddcbFormControl_Topic.Properties.ValueMember = "Topics"
            End If
        End If


        ' An existing form-level link shows up as a non-empty topic string for the empty control
        ' name. This sets the caption to "Ändern" and enables delete.
        If cls_MKHelp.GetTopic(m_FormName, "").Length > 0 Then
            Me.gbForm.Text = "Verknüpfung mit Form (vorhanden)"
            Me.ddbForm_Add.Text = "Ändern"
            Me.ddbForm_Del.Enabled = True

            ' The stored value is split at "#": "index.htm#top" gives topic "index.htm" and anchor
            ' "top", while a value without "#" sets only the topic. Split always returns at least
            ' one element.
            Dim sSplit() As String = cls_MKHelp.GetTopic(m_FormName, Nothing).Split(New Char() {"#"c})
            If sSplit.Length > 0 Then
                ' Single quotes are doubled to escape them in the DataTable filter. The topic is
                ' preselected only if it is still in the list; otherwise the caption says the link
                ' exists but the dropdown stays empty.
                If dTopicList.Select("Topics = '" & sSplit(0).Replace("'", "''") & "'").Length > 0 Then
                    Me.ddcbForm_Topic.EditValue = sSplit(0)
                    If sSplit.Length > 1 Then
                        Me.ddtbForm_Anker.Text = sSplit(1)
                    End If
                End If
            End If
        Else
            Me.gbForm.Text = "Verknüpfung mit Form (fehlt)"
            Me.ddbForm_Add.Text = "Hinzufügen"
            Me.ddbForm_Del.Enabled = False
        End If

        ' The group box's Enabled flag is used here to mean that both names are available.
        If Me.gbFormControl.Enabled Then
            If cls_MKHelp.GetTopic(m_FormName, m_ControlName).Length > 0 Then
                Me.gbFormControl.Text = "Verknüpfung mit Form und Control (vorhanden)"
                Me.ddbFormControl_Add.Text = "Ändern"
                Me.ddbFormControl_Del.Enabled = True

                Dim sSplit() As String = cls_MKHelp.GetTopic(m_FormName, m_ControlName).Split(New Char() {"#"c})
                If sSplit.Length > 0 Then
                    If dTopicList.Select("Topics = '" & sSplit(0).Replace("'", "''") & "'").Length > 0 Then
                        Me.ddcbFormControl_Topic.EditValue = sSplit(0)
                        If sSplit.Length > 1 Then
                            Me.ddtbFormControl_Anker.Text = sSplit(1)
                        End If
                    End If
                End If
            Else
                Me.gbFormControl.Text = "Verknüpfung mit Form und Control (fehlt)"
                Me.ddbFormControl_Add.Text = "Hinzufügen"
                Me.ddbFormControl_Del.Enabled = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Serves both the add/change and delete buttons, telling them apart by the sender's name. A
    ''' topic must be chosen even for a delete.
    ''' </summary>
    Private Sub ddbForm_Add_Click(sender As Object, e As EventArgs) Handles ddbForm_Add.Click, ddbForm_Del.Click
        If Me.ddcbForm_Topic.EditValue Is Nothing Then
            XtraMessageBox.Show("Kein Topic gewählt, Abbruch.", "Fehler")
            Exit Sub
        End If

        ' Reloads the map from disk before checking, so the lookup below sees the file's current
        ' links; if the file is missing, the in-memory document is used.
        If System.IO.File.Exists(cls_MKHelp.m_XMLMapFileLocation) Then
            Try
                cls_MKHelp.m_XMLMappings.Load(cls_MKHelp.m_XMLMapFileLocation)
            Catch ex As Exception
                Exit Sub
            End Try
        End If

        Dim bDel As Boolean = False
        ' sender is typed Object, so .Name is resolved late at run time.
        If sender.Name = "ddbForm_Del" Then bDel = True

        ' A confirmation is asked only when a link already exists; a new link is added without a
        ' question.
        If cls_MKHelp.GetTopic(m_FormName, "").Length > 0 Then
            Dim sOldTopic As String = cls_MKHelp.GetTopic(m_FormName, "")
            If Not bDel Then
                If XtraMessageBox.Show(m_FormName & " ist bereits mit " & sOldTopic & " verknüpft," & vbNewLine & "soll diese Verknüpfung geändert werden?", "Frage", MessageBoxButtons.YesNo) = DialogResult.No Then
                    Exit Sub
                End If
            Else
                If XtraMessageBox.Show(m_FormName & " ist mit " & sOldTopic & " verknüpft," & vbNewLine & "soll diese Verknüpfung gelöscht werden?", "Frage", MessageBoxButtons.YesNo) = DialogResult.No Then
                    Exit Sub
                End If
            End If
        End If

        ' Nothing as the control name marks a form-level link. The anchor text may be empty.
        If cls_MKHelp.EditMap(m_FormName, Nothing, Me.ddcbForm_Topic.EditValue, Me.ddtbForm_Anker.Text, bDel) Then
            ' The message depends on the button caption UpdateComponent set: "Hinzufügen" means no
            ' link existed before this edit.
            If Me.ddbForm_Add.Text = "Hinzufügen" Then
                XtraMessageBox.Show("Verknüpfung erfolgreich hinzugefügt.", "Erfolg")
            Else
                If Not bDel Then
                    XtraMessageBox.Show("Verknüpfung erfolgreich geändert.", "Erfolg")
                Else
                    XtraMessageBox.Show("Verknüpfung erfolgreich gelöscht.", "Erfolg")
                End If
            End If

            ' The form handler refreshes only after a successful edit, while the control handler
            ' below refreshes in both cases.
            UpdateComponent()
        Else
            XtraMessageBox.Show("Ein Fehler trat auf.", "Warnung")
        End If
    End Sub

    ''' <summary>
    ''' Same flow as the form handler, using the form-control key. It does not reload the map from
    ''' disk before the existence check.
    ''' </summary>
    Private Sub ddbFormControl_Add_Click(sender As Object, e As EventArgs) Handles ddbFormControl_Add.Click, ddbFormControl_Del.Click
        If Me.ddcbFormControl_Topic.EditValue Is Nothing Then
            XtraMessageBox.Show("Kein Topic gewählt, Abbruch.", "Fehler")
            Exit Sub
        End If

        Dim bDel As Boolean = False
        If sender.Name = "ddbFormControl_Del" Then bDel = True

        If cls_MKHelp.GetTopic(m_FormName, m_ControlName).Length > 0 Then
            Dim sOldTopic As String = cls_MKHelp.GetTopic(m_FormName, m_ControlName)
            If Not bDel Then
                If XtraMessageBox.Show(m_FormName & "-" & m_ControlName & " ist bereits mit " & sOldTopic & " verknüpft," & vbNewLine & "soll diese Verknüpfung geändert werden?", "Frage", MessageBoxButtons.YesNo) = DialogResult.No Then
                    Exit Sub
                End If
            Else
                If XtraMessageBox.Show(m_FormName & "-" & m_ControlName & " ist mit " & sOldTopic & " verknüpft," & vbNewLine & "soll diese Verknüpfung gelöscht werden?", "Frage", MessageBoxButtons.YesNo) = DialogResult.No Then
                    Exit Sub
                End If
            End If
        End If

        If cls_MKHelp.EditMap(m_FormName, m_ControlName, Me.ddcbFormControl_Topic.EditValue, Me.ddtbFormControl_Anker.Text, bDel) Then
            If Me.ddbFormControl_Add.Text = "Hinzufügen" Then
                XtraMessageBox.Show("Verknüpfung erfolgreich hinzugefügt.", "Erfolg")
            Else
                If Not bDel Then
                    XtraMessageBox.Show("Verknüpfung erfolgreich geändert.", "Erfolg")
                Else
                    XtraMessageBox.Show("Verknüpfung erfolgreich gelöscht.", "Erfolg")
                End If
            End If
        Else
            XtraMessageBox.Show("Ein Fehler trat auf.", "Warnung")
        End If

        ' Runs after both success and failure, so the captions always reflect the map as it now
        ' stands.
        UpdateComponent()
    End Sub

    Private Sub frm_Baseform_HelpLinker_Shown(sender As Object, e As EventArgs) Handles Me.Shown
    End Sub

    ''' <summary>
    ''' Opens the settings dialog only when its Init returns True. It prefills the dialog from
    ''' current settings, then writes any accepted changes back into the loaded map.
    ''' </summary>
    Private Sub ddbGrundeinstellungen_Click(sender As Object, e As EventArgs) Handles ddbGrundeinstellungen.Click
        Dim frmChange As New frm_DDNewHelp
        If frmChange.Init Then
            If cls_MKHelp.m_XMLMappings IsNot Nothing AndAlso cls_MKHelp.m_XMLMappings.SelectSingleNode("doc") IsNot Nothing Then
                ' getXMLDataValue is checked for Nothing first so the comparison with "" runs only
                ' on a real value. Even then the URL is taken from m_WebHelpLocation, not from
                ' that map value.
                If cls_MKHelp.getXMLDataValue(cls_MKHelp.m_XMLMappings.SelectSingleNode("doc"), "web") IsNot Nothing Then
                    If cls_MKHelp.getXMLDataValue(cls_MKHelp.m_XMLMappings.SelectSingleNode("doc"), "web") <> "" Then
                        frmChange.ddtbURL.Text = cls_MKHelp.m_WebHelpLocation
                    End If
                End If
            End If

            If cls_MKHelp.m_HelpFileLocation IsNot Nothing Then
                ' The help file's name is prefilled only if the file exists on disk.
                If System.IO.File.Exists(cls_MKHelp.m_HelpFileLocation) Then
                    frmChange.ddcmbCHM.EditValue = System.IO.Path.GetFileName(cls_MKHelp.m_HelpFileLocation)
                End If
            End If

            frmChange.ShowDialog()
            ' Nothing is changed on cancel or when no help file is chosen; a Nothing URL becomes
            ' "" so it can be written as text.
            If frmChange.bOKpressed Then
                If frmChange.ddcmbCHM.EditValue Is Nothing Then
                    Exit Sub
                End If
                If frmChange.ddtbURL.Text Is Nothing Then
                    frmChange.ddtbURL.Text = ""
                End If

                ' The shared help file location becomes exactly what the combo holds, which the
                ' prefill above sets to a bare file name.
                cls_MKHelp.m_HelpFileLocation = frmChange.ddcmbCHM.EditValue
                ' Only the first "chm" element is updated, by swapping its first child for a new
                ' text node. Unlike the "web" branch, this assumes that child exists.
                Dim chmList As Xml.XmlNodeList = cls_MKHelp.m_XMLMappings.GetElementsByTagName("chm")
                If chmList.Count > 0 Then
                    Dim oldNode As Xml.XmlNode = chmList.Item(0)
                    Dim newNode As Xml.XmlNode = cls_MKHelp.m_XMLMappings.CreateNode(Xml.XmlNodeType.Text, "", "")
                    newNode.Value = frmChange.ddcmbCHM.EditValue
                    oldNode.ReplaceChild(newNode, oldNode.FirstChild)
                End If

                Dim webList As Xml.XmlNodeList = cls_MKHelp.m_XMLMappings.GetElementsByTagName("web")
                If webList.Count > 0 Then
                    Dim oldNode As Xml.XmlNode = webList.Item(0)
                    Dim newNode As Xml.XmlNode = cls_MKHelp.m_XMLMappings.CreateNode(Xml.XmlNodeType.Text, "", "")
                    newNode.Value = frmChange.ddtbURL.Text
                    ' A URL saved empty leaves no child once the map is reloaded.
                    If oldNode.FirstChild Is Nothing Then oldNode.AppendChild(newNode) Else oldNode.ReplaceChild(newNode, oldNode.FirstChild)
                End If
                ' The whole map document is written back to the map location, and only after OK.
                cls_MKHelp.m_XMLMappings.Save(cls_MKHelp.m_XMLMapFileLocation)
            End If
        End If
    End Sub
End Class
