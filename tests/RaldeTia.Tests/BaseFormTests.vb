Imports System.Reflection

Public Class BaseFormTests
  ''' <summary>
  ''' Invoke calls a non-public instance method declared on the given type, so protected members
  ''' such as ProcessCmdKey can be called directly.
  ''' </summary>
  Private Shared Function Invoke(target As Object, type As Type, method As String, ParamArray args() As Object) As Object
    Return type.GetMethod(method, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, args)
  End Function

  <Fact>
  Public Sub BaseForm_Icon_AltF2_Help_And_AllControls()
    Dim dir As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"))
    Directory.CreateDirectory(dir)
    ' Help gets an empty help file and a fresh map; with m_Debug_HelpCall on, each help call's
    ' topic appears in a message box text, which DialogCloser records.
    cls_MKHelp.m_HelpFileLocation = Path.Combine(dir, "help.chm")
    File.WriteAllText(cls_MKHelp.m_HelpFileLocation, "")
    cls_MKHelp.m_XMLMapFileLocation = Path.Combine(dir, "map.xml")
    cls_MKHelp.CreateMapFile()
    cls_MKHelp.m_UseMapFile = True
    cls_MKHelp.EditMap("frm_Main", "tab_Two", "tab.htm", "", False)
    ' A control inside a user control is mapped by the user control's name and its own, joined
    ' with ";".
    cls_MKHelp.EditMap("frm_Main", "ucr_Box;txt_Inner", "inner.htm", "", False)
    cls_MKHelp.EditMap("frm_Main", "txt_Plain", "plain.htm", "", False)
    cls_MKHelp.m_Debug_HelpCall = True

    Dim icon As Icon = SystemIcons.Information
    ' Default_Form_Icon is shared, so it is reset after the test.
    frm_MKDXBaseForm.Default_Form_Icon = icon
    Using closer As New DialogCloser(), frm As New frm_MKDXBaseForm() With {.Name = "frm_Main"}
      Dim tabs As New ctl_MKDXTabControl()
      Dim tab1 As New DevExpress.XtraTab.XtraTabPage() With {.Name = "tab_One"}
      Dim tab2 As New DevExpress.XtraTab.XtraTabPage() With {.Name = "tab_Two"}
      Dim inTab As New TextBox() With {.Name = "txt_InTab"}
      tab2.Controls.Add(inTab)
      tabs.TabPages.Add(tab1) : tabs.TabPages.Add(tab2)
      Dim split As New ctl_MKDXSplitPanel()
      Dim inSplit As New TextBox() With {.Name = "txt_InSplit"}
      split.Panel2.Controls.Add(inSplit)
      Dim ucr As New ctl_MKDXUserControl() With {.Name = "ucr_Box"}
      Dim inner As New TextBox() With {.Name = "txt_Inner"}
      ucr.Controls.Add(inner)
      Dim plain As New TextBox() With {.Name = "txt_Plain"}
      frm.Controls.AddRange({tabs, split, ucr, plain})
      frm.Show()
      tabs.SelectedTab = tab2
      Application.DoEvents()
      Assert.Same(icon, frm.Icon)

      ' GetAllControls must reach into tab pages, split panel halves and user controls.
      Dim all As ArrayList = frm.GetAllControls()
      For Each c As Control In {tabs, tab2, inTab, split, inSplit, ucr, inner, plain}
        Assert.Contains(c, all.ToArray())
      Next

      Dim msg As New Message()
      ' Alt+F2 is handled and shows a message box with the form's name; Alt+F4 is not handled
      ' here.
      Assert.True(Invoke(frm, GetType(frm_MKDXBaseForm), "ProcessCmdKey", msg, Keys.Alt Or Keys.F2))
      Assert.False(Invoke(frm, GetType(frm_MKDXBaseForm), "ProcessCmdKey", msg, Keys.Alt Or Keys.F4))
      Application.DoEvents()
      Assert.Contains("frm_Main", closer.Texts)

      For Each c As Control In {inTab, inner, plain}
        closer.Texts.Clear()
        frm.Activate()
        c.Focus()
        ' For the inner box, ActiveControl is the user control, so help has to find the focused
        ' control inside it to build "ucr_Box;txt_Inner".
        frm.ActiveControl = If(c Is inner, ucr, c)
        Application.DoEvents()
        If c Is inner Then Assert.True(c.Focused, c.Name)
        Invoke(frm, GetType(Control), "OnHelpRequested", New HelpEventArgs(Point.Empty))
        Application.DoEvents()
        ' The topic expected is the one mapped for the tab holding the control, for the nested
        ' path, or for the control itself.
        Dim topic As String = closer.Texts.Find(Function(t) t.StartsWith("HelpCall - Topic"))
        Assert.Equal("HelpCall - Topic = '" & If(c Is inTab, "tab.htm", If(c Is inner, "inner.htm", "plain.htm")) & "'", topic)
      Next
    End Using
    frm_MKDXBaseForm.Default_Form_Icon = Nothing
    cls_MKHelp.m_Debug_HelpCall = False
  End Sub
End Class
