' Group control whose caption is a checkbox placed at (8, 0). Setting Text copies it to the
' checkbox and resizes the checkbox to fit the measured text. Checked reads and writes the
' checkbox directly. The checkbox's CheckedChanged is raised again as this control's own event,
' with the group as sender.
Imports System
Imports System.Drawing
Imports System.Windows.Forms

Partial Public Class ctl_MKGroupCheckBox

  ''' <summary>
  ''' CheckedChangedEventHandler delegate
  ''' </summary>
  ''' <param name="sender">object</param>
  Public Delegate Sub CheckedChangedEventHandler(ByRef sender As Object)

  ''' <summary>
  ''' CheckedChangedEventHandler Event
  ''' </summary>
  Public Event CheckedChanged As CheckedChangedEventHandler

  ''' <summary>
  ''' WithEvents is required for the Handles clause on cb_Caption_CheckedChanged.
  ''' </summary>
  Private WithEvents cb_Caption As ctl_MKCheckBox
  ''' <summary>
  ''' New
  ''' </summary>
  Public Sub New()
    cb_Caption = New ctl_MKCheckBox()
    cb_Caption.Location = New Point(8, 0)
    ' Runs this class's Text setter, which sizes cb_Caption. It must follow the creation of
    ' cb_Caption, or the setter would hit a null checkbox.
    MyClass.Text = "CheckGroup"
    Me.Controls.Add(cb_Caption)

  End Sub

  ''' <summary>
  ''' Gets or Sets the Caption Text.
  ''' </summary>
  Public Overrides Property Text() As String
    Get
      Return MyBase.Text
    End Get
    Set(ByVal Value As String)
      MyBase.Text = Value
      cb_Caption.Text = Value
      Dim TextSize As SizeF
      Using g As Graphics = Me.CreateGraphics()
        TextSize = g.MeasureString(MyBase.Text, Me.Font)
      End Using
      ' Pads the measured text for the check glyph. For example, text measuring 60 by 13 gives an
      ' 80 by 15 checkbox and a minimum control height of 17, with no minimum width.
      cb_Caption.Size = New Size(CInt(TextSize.Width + 20), CInt(TextSize.Height + 2))
      Me.MinimumSize = New Size(0, cb_Caption.Size.Height + 2)

    End Set
  End Property

  ''' <summary>
  ''' Gets or Sets <c>ctl_MKCheckBox.Checked</c>.
  ''' </summary>
  Public Property Checked() As Boolean
    Get
      Return cb_Caption.Checked
    End Get
    Set(ByVal Value As Boolean)
      cb_Caption.Checked = Value
    End Set
  End Property

  Private Sub cb_Caption_CheckedChanged(sender As Object, e As EventArgs) Handles cb_Caption.CheckedChanged
    ' Handlers receive the group control, not the inner checkbox, as sender.
    RaiseEvent CheckedChanged(Me)
  End Sub
End Class
