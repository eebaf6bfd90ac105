Imports System.Reflection

Public Class WindowTests
  <Fact>
  Public Sub Baseform_Distributes_Tips_And_Rebinds()
    Using frm As New frm_MKBaseform()
      Dim pnl As New ctl_MKPanel()
      ' Only the text box gets a TipText; the label shows that a control without one gets no tip.
      Dim tb As New ctl_MKTextBox() With {.TipText = "Enter a name"}
      Dim lbl As New ctl_MKLabel()
      pnl.Controls.Add(tb) : pnl.Controls.Add(lbl) : frm.Controls.Add(pnl)
      Dim dt As New DataTable
      dt.Columns.Add("Name")
      dt.Rows.Add("alpha")
      ' bsNew wraps a copy whose only row reads "beta", so a text box still bound to bsOld would
      ' keep showing "alpha".
      Dim bsOld As New BindingSource(dt, Nothing), bsNew As New BindingSource(dt.Copy(), Nothing)
      CType(bsNew.DataSource, DataTable).Rows(0)(0) = "beta"
      tb.DataBindings.Add("Text", bsOld, "Name")
      Dim grid As New DataGridView() With {.DataSource = bsOld}
      frm.Controls.Add(grid)
      frm.Show()
      Application.DoEvents()
      ' tip_Main is a non-public property, so it is reached through reflection.
      Dim tip As ToolTip = GetType(frm_MKBaseform).GetProperty("tip_Main", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(frm)
      Assert.Equal("Enter a name", tip.GetToolTip(tb))
      Assert.Equal("", tip.GetToolTip(lbl))

      ' UpdateBindingsources must reach the text box nested in the panel, and must replace bsOld
      ' with bsNew both in data bindings and in a grid's DataSource.
      frm_MKBaseform.UpdateBindingsources(frm.Controls, bsOld, bsNew)
      Assert.Same(bsNew, tb.DataBindings(0).DataSource)
      Assert.Equal("beta", tb.Text)
      Assert.Same(bsNew, grid.DataSource)
      frm.Close()
    End Using
  End Sub

  <Fact>
  Public Sub Progress_Window_Renders_And_Cancels()
    ' The arguments are a size of 400 by 120, a continuous bar, a flag set to False, the label
    ' format, and a current value of 3 out of 10, which fill {0} and {1}.
    Using frm As New frm_MKBaseform_Progress(400, 120, ProgressBarStyle.Continuous, False, "Please wait ({0} of {1})...", 3, 10)
      frm.Show()
      Assert.Equal("Please wait (3 of 10)...", frm.LabelText)
      frm.CurrentValue = 50   ' out of range: ignored
      Assert.Equal(3, frm.CurrentValue)
      frm.DetailText = "x"
      ' The placeholder {2} takes DetailText.
      frm.LabelText = "{0}/{1} {2}"
      Assert.Equal("3/10 x", frm.LabelText)
      Dim btn As ctl_MKButton = frm.Controls.Find("btn_Cancel", True)(0)
      ' Clicking cancel is expected to set UserCancel.
      btn.PerformClick()
      Assert.True(frm.UserCancel)
    End Using
  End Sub

  <Fact>
  Public Sub Progress_Helper_Follows_And_Closes_On_Cancel()
    ' Changes made through the helper reach its form asynchronously, so each step below polls with
    ' a ten-second deadline, reading the private frm field through reflection.
    Dim helper As New cls_MKBaseform_Progress_Helper(300, 100, ProgressBarStyle.Continuous, False, "Step {0} of {1}", 0, 10)
    helper.Start()
    helper.IncreaseCurrentValue(4)
    helper.LabelText = "Now {0}"
    Dim frm As frm_MKBaseform_Progress = Nothing
    Dim deadline As Date = Now.AddSeconds(10)
    Do While Now < deadline
      frm = GetType(cls_MKBaseform_Progress_Helper).GetField("frm", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(helper)
      If frm IsNot Nothing AndAlso frm.LabelText = "Now 4" Then Exit Do
      Threading.Thread.Sleep(20)
    Loop
    Assert.Equal("Now 4", frm.LabelText)
    ' UserCancel set on the form should show up as the helper's WaitForCancel; setting the
    ' helper's Cancel afterwards is expected to dispose the form.
    frm.UserCancel = True
    deadline = Now.AddSeconds(10)
    Do Until helper.WaitForCancel OrElse Now > deadline
      Threading.Thread.Sleep(20)
    Loop
    Assert.True(helper.WaitForCancel)
    helper.Cancel = True
    deadline = Now.AddSeconds(10)
    Do Until frm.IsDisposed OrElse Now > deadline
      Threading.Thread.Sleep(20)
    Loop
    Assert.True(frm.IsDisposed)
  End Sub

  <Fact>
  Public Sub GroupCheckBox_Raises_CheckedChanged_With_Itself()
    Dim gcb As New ctl_MKGroupCheckBox()
    Dim senders As New List(Of Object)
    ' CheckedChanged passes its sender ByRef, so the lambda must declare a ByRef parameter.
    AddHandler gcb.CheckedChanged, Sub(ByRef s As Object) senders.Add(s)
    gcb.Text = "Options"
    gcb.Checked = True
    Assert.Single(senders)
    Assert.Same(gcb, senders(0))
    ' The caption is shown by the control's first child.
    Assert.Equal("Options", gcb.Controls(0).Text)
  End Sub

  <Fact>
  Public Sub GenericLogin_Opens_With_Its_Fields()
    Using frm As New frm_MKGenericLogin()
      frm.Show()
      ' Find searches nested containers too, and each name must occur exactly once.
      For Each name As String In {"txb_Server", "txb_User", "txb_Pass", "cmb_Database", "btn_OK", "btn_Cancel"}
        Assert.True(frm.Controls.Find(name, True).Length = 1, name)
      Next
    End Using
  End Sub
End Class
