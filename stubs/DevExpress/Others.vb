' Stand-in for DevExpress (tabs, tree list, bars, gauges, pivot grid, rich edit, splash screen,
' skins): plain Windows Forms controls and components, only what RaldeTia uses.
Imports System.ComponentModel

Namespace DevExpress.Data
  Public Enum ColumnSortOrder
    None = 0
    Ascending = 1
    Descending = 2
  End Enum
End Namespace

Namespace DevExpress.XtraEditors.Controls
  Public Enum TextEditStyles
    Standard = 0
    DisableTextEditor = 1
    HideTextEditor = 2
  End Enum

  Public Enum SearchMode
    OnlyInPopup = 0
    AutoComplete = 1
    AutoFilter = 2
  End Enum

  Public Enum BorderStyles
    [Default] = 0
    NoBorder = 1
    Simple = 2
  End Enum

  Public Enum ButtonPredefines
    Glyph = 0
    Ellipsis = 1
    Combo = 2
  End Enum

  Public Class EditorButton
    ''' <summary>
    ''' The kind is dropped and no button is shown, unlike DevExpress, whose EditorButton keeps it
    ''' as its Kind.
    ''' </summary>
    Public Sub New(ByVal kind As ButtonPredefines)
    End Sub
  End Class

  Public Class EditorButtonCollection
    Inherits List(Of EditorButton)
  End Class
End Namespace

Namespace DevExpress.XtraEditors.Filtering
  Public Enum FilterColumnClauseClass
    [Generic] = 0
  End Enum
End Namespace

Namespace DevExpress.XtraFilterEditor
  Public Class FilterEditorControl
    Inherits Control
  End Class
End Namespace

Namespace DevExpress.XtraTab
  Public Class XtraTabControl
    Inherits TabControl
  End Class

  Public Class XtraTabPage
    Inherits TabPage
  End Class
End Namespace

Namespace DevExpress.XtraTreeList
  ''' <summary>
  ''' A Windows Forms TreeView here, with one label per node and no columns, unlike the multi-column
  ''' DevExpress TreeList.
  ''' </summary>
  Public Class TreeList
    Inherits TreeView
  End Class
End Namespace

Namespace DevExpress.XtraTreeList.Columns
  Public Class TreeListColumn
    Public Property FieldName As String = ""
  End Class
End Namespace

Namespace DevExpress.XtraTreeList.Nodes
  Public Class TreeListNode
    Inherits TreeNode
  End Class
End Namespace

Namespace DevExpress.XtraTreeList.ViewInfo
  Public Class TreeListViewInfo
  End Class
End Namespace

Namespace DevExpress.XtraGauges.Win
  Public Class GaugeControl
    Inherits Control
  End Class
End Namespace

Namespace DevExpress.XtraGauges.Win.Gauges.Digital
  Public Class DigitalGauge
    Inherits Component
  End Class
End Namespace

Namespace DevExpress.XtraGauges.Base
  Public Interface IGauge
  End Interface
End Namespace

Namespace DevExpress.XtraGauges.Core.Base
  Public Class BaseObject
  End Class
End Namespace

Namespace DevExpress.XtraGauges.Core.Model
  Public Class BaseModel
  End Class
End Namespace

Namespace DevExpress.XtraGauges.Core.Drawing
  Public Class BaseShapeAppearance
  End Class
End Namespace

Namespace DevExpress.XtraPivotGrid
  ''' <summary>
  ''' A DataGridView here, so rows and fields are shown as they are with no pivoting, unlike the
  ''' DevExpress pivot grid.
  ''' </summary>
  Public Class PivotGridControl
    Inherits DataGridView
  End Class
End Namespace

Namespace DevExpress.XtraRichEdit
  Public Class RichEditControl
    Inherits RichTextBox
  End Class
End Namespace

Namespace DevExpress.XtraBars
  Public Class BarManager
    Inherits Component
    Public Property Form As Control
    Public Sub New()
    End Sub
    Public Sub New(ByVal container As IContainer)
      container.Add(Me)
    End Sub
  End Class

  Public Class PopupMenu
    Inherits Component
    Public Sub New()
    End Sub
    Public Sub New(ByVal container As IContainer)
      container.Add(Me)
    End Sub
  End Class
End Namespace

Namespace DevExpress.XtraBars.Navigation
  Public Class AccordionControl
    Inherits Panel
  End Class
End Namespace

Namespace DevExpress.XtraBars.Docking2010
  Public Class DocumentManager
    Inherits Component
    Public Sub New()
    End Sub
    Public Sub New(ByVal container As IContainer)
      container.Add(Me)
    End Sub
  End Class
End Namespace

Namespace DevExpress.XtraSplashScreen
  ''' <summary>Takes what RaldeTia's wrapper hands on; nothing in the project shows a splash window.</summary>
  Public Class SplashScreenManager
    Inherits Component
    Public Sub New()
    End Sub
    Public Sub New(ByVal parentForm As Form, ByVal splashFormType As Type, ByVal useFadeIn As Boolean, ByVal useFadeOut As Boolean)
    End Sub
  End Class
End Namespace

Namespace DevExpress.Skins
  ''' <summary>Keeps the registered skin assemblies and whether forms are skinned.</summary>
  Public Class SkinManager
    Public Shared ReadOnly Property [Default] As New SkinManager
    Public Shared Property AllowFormSkins As Boolean
    Public ReadOnly Property RegisteredAssemblies As New List(Of Reflection.Assembly)
    ''' <summary>
    ''' Only "DevExpress Style" plus what RegisterSkin adds, unlike DevExpress, whose default
    ''' manager already lists its built-in skins.
    ''' </summary>
    Public ReadOnly Property Skins As New List(Of String) From {"DevExpress Style"}
    Public Sub RegisterAssembly(ByVal asm As Reflection.Assembly)
      If Not RegisteredAssemblies.Contains(asm) Then RegisteredAssemblies.Add(asm)
    End Sub
    Public Sub RegisterSkin(ByVal skinName As String)
      If Not Skins.Contains(skinName) Then Skins.Add(skinName)
    End Sub
    Public Shared Sub EnableFormSkins()
      AllowFormSkins = True
    End Sub
  End Class
End Namespace

Namespace DevExpress.LookAndFeel
  ''' <summary>Keeps the skin that was set.</summary>
  Public Class UserLookAndFeel
    Public Shared ReadOnly Property [Default] As New UserLookAndFeel
    Public Property SkinName As String = "DevExpress Style"
    Public Property UseDefaultLookAndFeel As Boolean = True
    Public Sub SetSkinStyle(ByVal skinName As String)
      Me.SkinName = skinName
    End Sub
  End Class
End Namespace
