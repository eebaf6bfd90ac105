Imports System.Data.SQLite

Public Class DialogTests
  <Fact>
  Public Sub TextBoxEdit_MemoEdit_Close_And_Dialog_Forms()
    ' The closer lives across the message-box steps below, and the assertions rely on its Texts
    ' collecting each message text shown while it lives.
    Using closer As New DialogCloser()
      Dim tbe As New frm_TextBoxEdit("Name:", "Enter", "")
      ' ShowDialogAnswered runs the action on the shown form and returns the form's DialogResult.
      ' The action clicks OK with the empty default text, which must leave the form open with a
      ' prompt, then types a value and clicks OK again.
      Dim result As DialogResult = DialogCloser.ShowDialogAnswered(tbe,
        Sub(f)
          DialogCloser.Find(Of ctl_MKDXSimpleButton)(f, "btn_OK").PerformClick()   ' empty input is refused
          ' Pumps the message loop so the refused click is processed before the form's visibility
          ' is checked.
          Application.DoEvents()
          Assert.True(f.Visible)
          DialogCloser.Find(Of ctl_MKDXTextEdit)(f, "txb_Input").Text = "typed"
          DialogCloser.Find(Of ctl_MKDXSimpleButton)(f, "btn_OK").PerformClick()
        End Sub)
      Assert.Equal(DialogResult.OK, result)
      Assert.Equal("typed", tbe.Input)
      Assert.Contains("Please enter a value.", closer.Texts)
      ' The fourth argument set to True lets the form accept empty input, so one OK click closes
      ' it with an empty Input.
      Dim empty As New frm_TextBoxEdit("Name:", "Enter", "", True)
      Assert.Equal(DialogResult.OK, DialogCloser.ShowDialogAnswered(empty, Sub(f) DialogCloser.Find(Of ctl_MKDXSimpleButton)(f, "btn_OK").PerformClick()))
      Assert.Equal("", empty.Input)

      ' CreateAndShowDialog blocks in its own modal loop, so the form is reached through the Idle
      ' handler. The handler reads the memo text and closes the form, and it is removed right
      ' after so it cannot close later dialogs.
      AddHandler Application.Idle, AddressOf CloseMemo
      frm_MKDXMemoEdit.CreateAndShowDialog("a long text")
      RemoveHandler Application.Idle, AddressOf CloseMemo
      Assert.Equal("a long text", _MemoText)

      ' CloseButtonText and CloseButtonResult, set before showing, decide the result returned when
      ' btnClose is clicked (here Yes).
      Dim cls As New frm_Baseform_Close() With {.CloseButtonText = "Done", .CloseButtonResult = DialogResult.Yes}
      Assert.Equal(DialogResult.Yes, DialogCloser.ShowDialogAnswered(cls, Sub(f) DialogCloser.Find(Of ctl_MKDXSimpleButton)(f, "btnClose").PerformClick()))
      Assert.Equal("Done", cls.CloseButtonText)

      Using dlg As New frm_Baseform_Dialog()
        Dim pnl As New ctl_MKDXPanel() With {.Size = New Size(300, 150)}
        ' AssignNewPanel places the panel inside pnlMain. With AutoResizeByMainPanel on, pnlMain
        ' takes the panel's 300 by 150 size and stays undocked.
        dlg.AssignNewPanel(pnl)
        Dim main As Control = dlg.Controls.Find("pnlMain", True)(0)
        Assert.True(dlg.AutoResizeByMainPanel)
        Assert.Same(main, pnl.Parent)
        Assert.Equal(New Size(300, 150), main.Size)
        Assert.Equal(DockStyle.None, main.Dock)
        ' Switching auto-resize off makes pnlMain fill the form instead.
        dlg.AutoResizeByMainPanel = False
        Assert.Equal(DockStyle.Fill, main.Dock)
      End Using

      ' Cleared so the two message texts below land at index 0 and 1.
      closer.Texts.Clear()
      Assert.Equal(DialogResult.OK, cls_MKDXHelper.MessageBox("Saved", "Info", MessageBoxButtons.OK, MessageBoxIcon.Information))
      cls_MKDXHelper.ExceptionMessageBox(New InvalidOperationException("boom"))
      Assert.Equal("Saved", closer.Texts(0))
      ' The exception message follows a fixed prefix, so only the start of the text is checked.
      Assert.StartsWith("An unexpected Error occured: boom", closer.Texts(1))
    End Using

    ' This runs after the closer is disposed. Loading the bonus skins must register the named skin
    ' and allow form skins before LoadSkin can select it.
    cls_MKDXSkin.Load_Bonus_Skin()
    Assert.Contains("Caramel", DevExpress.Skins.SkinManager.Default.Skins)
    Assert.True(DevExpress.Skins.SkinManager.AllowFormSkins)
    cls_MKDXSkin.LoadSkin("Caramel")
    Assert.Equal("Caramel", DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName)
  End Sub

  ''' <summary>
  ''' Written by the Idle handler during the modal memo dialog and read after the dialog returns.
  ''' </summary>
  Private Shared _MemoText As String
  ''' <summary>
  ''' Finds the first visible memo form, copies its text and clicks its close button. It returns at
  ''' once, so only one form is handled per idle pass.
  ''' </summary>
  Private Shared Sub CloseMemo(sender As Object, e As EventArgs)
    For Each f As Form In Application.OpenForms
      If TypeOf f Is frm_MKDXMemoEdit AndAlso f.Visible Then
        _MemoText = DialogCloser.Find(Of ctl_MKDXMemoEdit)(f, "memo_Main").Text
        DialogCloser.Find(Of ctl_MKDXSimpleButton)(f, "btn_Close").PerformClick()
        Return
      End If
    Next
  End Sub

  <Fact>
  Public Sub Progress_Window_And_Helper()
    ' The format takes current value, maximum and detail text. With no detail set yet, the {2}
    ' slot renders empty and leaves a trailing space.
    Using frm As New frm_MKDXBaseform_Progress(400, 100, ProgressBarStyle.Continuous, False, "Please wait ({0} of {1}) {2}", 3, 10)
      frm.Show()
      Assert.Equal("Please wait (3 of 10) ", frm.LabelText)
      frm.DetailText = "copying"
      Assert.Equal("Please wait (3 of 10) copying", frm.LabelText)
      frm.CurrentValue = 4
      Assert.Equal(4, frm.CurrentValue)
      ' Cancel only raises UserCancel, while Hide hides the window and sets _ForceHide.
      DialogCloser.Find(Of ctl_MKDXSimpleButton)(frm, "btn_Cancel").PerformClick()
      Assert.True(frm.UserCancel)
      DialogCloser.Find(Of ctl_MKDXSimpleButton)(frm, "btn_Hide").PerformClick()
      Assert.False(frm.Visible)
      Assert.True(frm._ForceHide)
    End Using

    ' The helper's window is read from its private field frm by reflection. Each check on it polls
    ' with WaitFor instead of asserting at once.
    Dim helper As New cls_MKDXBaseform_Progress_Helper("Coffee", 300, 100, ProgressBarStyle.Continuous, False, "Step {0} of {1}", 0, 5)
    helper.Start()
    ' Raising the current value from 0 by 2 gives the label Step 2 of 5.
    helper.IncreaseCurrentValue(2)
    Dim win As frm_MKDXBaseform_Progress = Nothing
    Dim field As Reflection.FieldInfo = GetType(cls_MKDXBaseform_Progress_Helper).GetField("frm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
    Assert.True(WaitFor(Function()
                          win = field.GetValue(helper)
                          Return win IsNot Nothing AndAlso win.LabelText = "Step 2 of 5"
                        End Function))
    Assert.Equal("Coffee", DevExpress.LookAndFeel.UserLookAndFeel.Default.SkinName)
    helper.Hide = True
    Assert.True(WaitFor(Function() Not win.Visible))
    helper.Hide = False
    Assert.True(WaitFor(Function() win.Visible))
    ' A user cancel on the window appears as WaitForCancel on the helper, and setting Cancel
    ' afterwards must dispose the window.
    win.UserCancel = True
    Assert.True(WaitFor(Function() helper.WaitForCancel))
    helper.Cancel = True
    Assert.True(WaitFor(Function() win.IsDisposed))
  End Sub

  ''' <summary>
  ''' Polls every 20 ms for up to 10 seconds and returns the condition's final value, so False means
  ''' the deadline passed. The condition may be called many times.
  ''' </summary>
  Private Shared Function WaitFor(condition As Func(Of Boolean)) As Boolean
    Dim deadline As Date = Now.AddSeconds(10)
    Do Until condition() OrElse Now > deadline
      Threading.Thread.Sleep(20)
    Loop
    Return condition()
  End Function

  ''' <summary>
  ''' Adds one tbl_DBUpdates row per script, in the order given.
  ''' </summary>
  Private Shared Function NewUpdates(ParamArray scripts() As String) As DS_SQLite_DBUpdater
    Dim ds As New DS_SQLite_DBUpdater()
    For Each s As String In scripts
      ds.tbl_DBUpdates.Addtbl_DBUpdatesRow(s)
    Next
    Return ds
  End Function

  <Fact>
  Public Sub SQLite_DBUpdater_Runs_All_Or_Nothing()
    ' A fresh file under a unique name keeps runs from sharing a database.
    Dim p As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N") & ".sqlite")
    SQLiteConnection.CreateFile(p)
    Using conn As SQLiteConnection = cls_MKSQLiteDataAccess.CreateConnection(p), closer As New DialogCloser()
      conn.Open()
      Dim labels As New List(Of String)
      Dim frm As frm_SQLite_DBUpdater = Nothing
      ' The form calls this delegate while it works. It pumps messages and records the label text
      ' on each call, so progress labels can be checked after ShowDialog returns.
      Dim doEvents As frm_SQLite_DBUpdater.DoEventsDelegate = Sub()
                                                               Application.DoEvents()
                                                               If frm IsNot Nothing Then labels.Add(frm.Controls.Find("lbl_Update", True)(0).Text)
                                                             End Sub
      frm = New frm_SQLite_DBUpdater(conn, NewUpdates("CREATE TABLE a (x INTEGER)", "INSERT INTO a VALUES (1)"), doEvents)
      frm.ShowDialog()
      ' Two scripts give the counters 1 / 2 and 2 / 2.
      Assert.Contains("Updating Database (1 / 2)", labels)
      Assert.Contains("Updating Database (2 / 2)", labels)
      Assert.Equal(1L, cls_MKSQLiteDataAccess.FireProcedureReturnScalar(conn, 0, "SELECT COUNT(*) FROM a"))

      ' The second script targets an absent table. The count staying at 1 shows the first insert
      ' was undone with it, and the failure is reported as an Exception: message naming the table.
      frm = New frm_SQLite_DBUpdater(conn, NewUpdates("INSERT INTO a VALUES (2)", "INSERT INTO missing VALUES (3)"), doEvents)
      frm.ShowDialog()
      Assert.Equal(1L, cls_MKSQLiteDataAccess.FireProcedureReturnScalar(conn, 0, "SELECT COUNT(*) FROM a"))
      Assert.Contains(closer.Texts, Function(t) t.StartsWith("Exception: ") AndAlso t.Contains("missing"))
    End Using
  End Sub
End Class
