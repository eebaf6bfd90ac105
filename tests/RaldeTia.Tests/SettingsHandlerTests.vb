''' <summary>
''' Checks when grids, split panels and splitters load and save their layout through the assignable
''' load and save functions. A load is keyed by Ident, which joins the names of the form, any parent
''' containers and the control with semicolons, and it runs only once. Saving is refused until a
''' load has been attempted. Before events can cancel a load or a save, and the After event reports
''' the save result.
''' </summary>
Public Class SettingsHandlerTests
  Private Shared Function Record(calls As List(Of String), entry As String) As Boolean
    calls.Add(entry)
    Return True
  End Function

  <Fact>
  Public Sub Grid_Loads_On_Form_Load_Saves_On_Removed_View()
    Dim calls As New List(Of String)
    Using frm As New Form() With {.Name = "frm_Test"}
      Dim pnl As New Panel() With {.Name = "pnl_Top"}
      Dim grid As New ctl_MKDXGrid() With {.Name = "grd_List"}
      grid.LoadSettingsFunction = Function(g) Record(calls, "load " & g.Ident)
      grid.SaveSettingsFunction = Function(g)
                                    calls.Add("save " & g.Name)
                                    Return True
                                  End Function
      Assert.False(grid.SaveSettings())   ' refused before a load
      pnl.Controls.Add(grid)
      frm.Controls.Add(pnl)
      Dim cancelSave As Boolean = True
      AddHandler grid.DDBeforeSaveSettings, Sub(s, e) e.Cancel = cancelSave
      frm.Show()
      Application.DoEvents()
      Assert.Equal({"load frm_Test;pnl_Top;grd_List"}, calls.ToArray())
      Assert.True(grid.LoadSettings())    ' already loaded: no second call
      Assert.Single(calls)

      Assert.False(grid.SaveSettings())   ' cancelled by the Before event
      Assert.Single(calls)
      cancelSave = False
      Dim saved As Boolean
      AddHandler grid.DDAfterSaveSettings, Sub(s, e) saved = e.Result
      ' Removing the main view triggers the save, which is no longer cancelled by this point.
      grid.Views.Remove(grid.MainView)
      Assert.Equal("save grd_List", calls(1))
      Assert.True(saved)
    End Using
  End Sub

  <Fact>
  Public Sub SplitPanel_And_Splitter_Load_On_First_Paint_Save_On_Disposal()
    Dim calls As New List(Of String)
    Dim frm As New Form() With {.Name = "frm_Split"}
    Dim split As New ctl_MKDXSplitPanel() With {.Name = "spl_Main", .Dock = DockStyle.Fill}
    Dim splitter As New ctl_MKDXSplitter() With {.Name = "spt_Left", .Dock = DockStyle.Left}
    split.LoadSettingsFunction = Function(c) Record(calls, "load " & c.Ident)
    split.SaveSettingsFunction = Function(c) Record(calls, "save " & c.Name)
    splitter.LoadSettingsFunction = Function(c) Record(calls, "load " & c.Ident)
    splitter.SaveSettingsFunction = Function(c) Record(calls, "save " & c.Name)
    Dim blockLoad As Boolean = True
    AddHandler splitter.DDBeforeLoadSettings, Sub(s, e) e.Cancel = blockLoad
    frm.Controls.Add(split)
    frm.Controls.Add(splitter)
    frm.Show()
    ' The split controls load on their first paint, so the form is refreshed and messages are
    ' pumped. The second refresh below must not load again.
    frm.Refresh()
    Application.DoEvents()
    Assert.Contains("load frm_Split;spl_Main", calls)
    Assert.DoesNotContain("load frm_Split;spt_Left", calls)   ' cancelled
    frm.Refresh()
    Application.DoEvents()
    Assert.Single(calls.FindAll(Function(c) c.StartsWith("load")))
    ' Disposing the form saves both controls.
    frm.Dispose()
    Assert.Contains("save spl_Main", calls)
    Assert.Contains("save spt_Left", calls)   ' a cancelled load still unlocks the save
  End Sub
End Class
