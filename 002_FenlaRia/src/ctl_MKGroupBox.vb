' A Windows Forms group box that stores one tip text string and returns it through
' ITipTextProvider.TipText, otherwise unchanged.
Imports System.Windows.Forms
Public Class ctl_MKGroupBox
  Inherits GroupBox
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
