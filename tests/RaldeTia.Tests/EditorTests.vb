''' <summary>
''' Checks the editor wrappers on a shown form. A label bound to up to two editors turns bold while
''' any bound editor with comparison enabled holds a value that differs from its compare value, and
''' that editor's tooltip then shows the original value. Switching comparison off restores the
''' tooltip assigned from outside and stops the marking. The second test covers bold-on-true for the
''' check box, the lookup keeping the binding source position in step, and the memo scroll bar
''' following the text length.
''' </summary>
Public Class EditorTests
  Private Shared Function IsBold(c As Control) As Boolean
    Return c.Font.Bold
  End Function

  <Fact>
  Public Sub ValueCompare_Editors_Mark_Their_Bound_Label()
    Using frm As New Form()
      Dim lbl As New ctl_MKDXLabel() With {.Text = "Name:"}
      Dim te As New ctl_MKDXTextEdit()
      Dim spin As New ctl_MKDXSpinEdit()
      frm.Controls.AddRange({lbl, te, spin})
      frm.Show()
      lbl.MKBoundControl1 = te
      lbl.MKBoundControl2 = spin
      ' Binding from the label side also points the editor's MKBoundLabel back at the label.
      Assert.Same(lbl, te.MKBoundLabel)

      Dim outside As New DevExpress.Utils.SuperToolTip()
      te.SuperTip = outside
      te.EditValue = "abc"
      te.MKEditValue_Compare = "abc"
      spin.EditValue = 5
      spin.MKEditValue_Compare = 5
      te.MKEnable_EditValue_Compare = True
      spin.MKEnable_EditValue_Compare = True
      Assert.False(IsBold(lbl))

      te.EditValue = "xyz"
      Assert.True(IsBold(lbl))
      ' The tooltip title is the label text without its trailing colon, so Name: becomes Name.
      Assert.Equal("Name" & vbCrLf & "Original value: 'abc'", te.SuperTip.ToString())
      te.EditValue = "abc"
      Assert.False(IsBold(lbl))
      spin.EditValue = 7
      Assert.True(IsBold(lbl))
      spin.EditValue = 5
      Assert.False(IsBold(lbl))
      te.EditValue = DBNull.Value
      Assert.True(IsBold(lbl))   ' a database null differs from the text
      te.EditValue = "abc"

      te.MKEnable_EditValue_Compare = False
      Assert.Same(outside, te.SuperTip)
      te.EditValue = "changed"
      Assert.False(IsBold(lbl))

      lbl.Text = "Other"
      ' Changing Text leaves OriginalText at the first text, and a null Text reads back as an
      ' empty string.
      Assert.Equal("Name:", lbl.OriginalText)
      lbl.Text = Nothing
      Assert.Equal("", lbl.Text)
    End Using
  End Sub

  <Fact>
  Public Sub CheckEdit_LookupEdit_MemoEdit()
    Using frm As New Form()
      Dim chk As New ctl_MKDXCheckEdit()
      Dim dt As New DataTable()
      dt.Columns.Add("id", GetType(Integer)) : dt.Columns.Add("name")
      dt.Rows.Add(1, "one") : dt.Rows.Add(2, "two") : dt.Rows.Add(3, "three")
      Dim bs As New BindingSource(dt, Nothing)
      Dim look As New ctl_MKDXLookupEdit()
      Dim memo As New ctl_MKDXMemoEdit() With {.Size = New Size(120, 60)}
      frm.Controls.AddRange({chk, look, memo})
      frm.Show()

      chk.MKBoldOnTrue = True
      chk.EditValue = True
      Assert.True(IsBold(chk))
      chk.EditValue = False
      Assert.False(IsBold(chk))
      Dim lbl As New ctl_MKDXLabel() With {.Text = "Active:"}
      lbl.MKBoundControl1 = chk
      chk.MKEditValue_Compare = False
      chk.MKEnable_EditValue_Compare = True
      chk.EditValue = True
      Assert.True(IsBold(lbl))
      ' A False compare value is shown as 'no' in the tooltip.
      Assert.Contains("Original value: 'no'", chk.SuperTip.ToString())

      look.Properties.DataSource = bs
      look.Properties.DisplayMember = "name"
      look.Properties.ValueMember = "id"
      look.EditValue = 3
      ' EditValue 3 matches the id of the third row, so the binding source and the lookup index
      ' both move to position 2.
      Assert.Equal(2, bs.Position)
      Assert.Equal(2, look.SelectedIndex)

      memo.Text = "short"
      Assert.Equal(ScrollBars.None, memo.Properties.ScrollBars)
      memo.Text = String.Join(vbCrLf, Enumerable.Repeat("a line of text", 20))
      ' Twenty lines overflow the 60-pixel height and switch on the vertical bar. Short text
      ' switches it off again.
      Assert.Equal(ScrollBars.Vertical, memo.Properties.ScrollBars)
      memo.Text = "short again"
      Assert.Equal(ScrollBars.None, memo.Properties.ScrollBars)
    End Using
  End Sub
End Class
