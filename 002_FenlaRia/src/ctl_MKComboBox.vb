' ComboBox that stores a tip text string for ITipTextProvider consumers; the value is only stored
' and does not change the control.
Imports System.Windows.Forms
Imports System.ComponentModel.Design
Imports System.Drawing.Drawing2D
Public Class ctl_MKComboBox
  Inherits ComboBox

  Implements ITipTextProvider

  Private _TipText As String

  Public Property TipText() As String Implements ITipTextProvider.TipText
    Get
      Return Me._TipText
    End Get
    Set(ByVal value As String)
      Me._TipText = value
    End Set
  End Property

End Class
