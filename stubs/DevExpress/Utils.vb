' Stand-in for DevExpress (DevExpress.Utils): only the members RaldeTia uses, on plain Windows Forms.
Imports System.ComponentModel

Namespace DevExpress.Utils
  Public Enum HorzAlignment
    [Default] = 0
    Near = 1
    Center = 2
    Far = 3
  End Enum

  Public Enum VertAlignment
    [Default] = 0
    Top = 1
    Center = 2
    Bottom = 3
  End Enum

  Public Enum DefaultBoolean
    [True] = 0
    [False] = 1
    [Default] = 2
  End Enum

  Public Class ToolTipItem
    Public Property Text As String = ""
    Public Property LeftIndent As Integer
  End Class

  Public Class ToolTipTitleItem
    Inherits ToolTipItem
  End Class

  Public Class SuperToolTipSetupArgs
    Public ReadOnly Property Title As New ToolTipTitleItem
    Public ReadOnly Property Contents As New ToolTipItem
    Public ReadOnly Property Footer As New ToolTipTitleItem
  End Class

  ''' <summary>A tooltip with a title and a text; ToString gives both as plain text.</summary>
  Public Class SuperToolTip
    Public ReadOnly Property Items As New List(Of ToolTipItem)

    Public Sub Setup(ByVal args As SuperToolTipSetupArgs)
      Items.Clear()
      For Each item As ToolTipItem In {args.Title, args.Contents, args.Footer}
        If Not String.IsNullOrEmpty(item.Text) Then Items.Add(item)
      Next
    End Sub

    Public Overrides Function ToString() As String
      Return String.Join(vbCrLf, Items.ConvertAll(Function(i) i.Text))
    End Function
  End Class

  ''' <summary>A plain component; it shows no tooltips.</summary>
  Public Class DefaultToolTipController
    Inherits Component
  End Class

  Public Class AppearanceOptions
    Public Property UseBackColor As Boolean
  End Class

  Public Class TextOptions
    Public Property HAlignment As HorzAlignment
    Public Property VAlignment As VertAlignment
    Public Property WordWrap As WordWrap
  End Class

  Public Enum WordWrap
    [Default] = 0
    Wrap = 1
    NoWrap = 2
  End Enum

  ''' <summary>Colours and font of a control part, kept as they are set; nothing applies them.</summary>
  Public Class AppearanceObject
    Public Property BackColor As Color = Color.Empty
    Public Property BackColor2 As Color = Color.Empty
    Public Property ForeColor As Color = Color.Empty
    Public Property Font As Font
    Public Property Image As Image
    Public ReadOnly Property Options As New AppearanceOptions
    Public ReadOnly Property TextOptions As New TextOptions
  End Class
End Namespace

Namespace DevExpress.Utils.Drawing
  ''' <summary>A Graphics wrapper for measuring.</summary>
  Public Class GraphicsCache
    Implements IDisposable
    Public ReadOnly Property Graphics As Graphics
    Public Sub New(ByVal g As Graphics)
      Graphics = g
    End Sub
    Public Sub Dispose() Implements IDisposable.Dispose
      Graphics.Dispose()
    End Sub
  End Class

  Public Class ObjectInfoArgs
    Public Property Bounds As Rectangle
  End Class
End Namespace
