' Stand-in for DevExpress (DevExpress.XtraEditors): only the members RaldeTia uses, on plain Windows Forms.
Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository

Namespace DevExpress.XtraEditors
  Public Class TextEdit
    Inherits TextBox
    ''' <summary>
    ''' ToolTip is only kept and shows nothing, and EnterMoveNextControl does not move focus on
    ''' Enter here, unlike DevExpress, where Enter then goes to the next control.
    ''' </summary>
    Public Property ToolTip As String
    Public Property EnterMoveNextControl As Boolean
    Private _EditValue As Object
    Private _Setting As Boolean
    Public Event EditValueChanged As EventHandler
    Public Overridable Property SuperTip As SuperToolTip
    Public ReadOnly Property Properties As New RepositoryItemTextEdit(Me)

    <Bindable(True)>
    Public Overridable Property EditValue As Object
      Get
        Return _EditValue
      End Get
      Set(value As Object)
        If Object.Equals(_EditValue, value) Then Return
        _EditValue = value
        _Setting = True
        Text = If(value Is Nothing OrElse IsDBNull(value), "", value.ToString())
        _Setting = False
        OnEditValueChanged(EventArgs.Empty)
      End Set
    End Property

    Protected Overridable Sub OnEditValueChanged(ByVal e As EventArgs)
      RaiseEvent EditValueChanged(Me, e)
    End Sub

    Protected Overrides Sub OnTextChanged(ByVal e As EventArgs)
      If Not _Setting AndAlso Not Object.Equals(_EditValue, Text) Then
        _EditValue = Text
        MyBase.OnTextChanged(e)
        OnEditValueChanged(EventArgs.Empty)
      Else
        MyBase.OnTextChanged(e)
      End If
    End Sub
  End Class

  Public Class ButtonEdit
    Inherits TextEdit
  End Class

  ''' <summary>
  ''' No drop-down or Items list: this and the edits built on it are plain text boxes, unlike the
  ''' DevExpress combo box.
  ''' </summary>
  Public Class ComboBoxEdit
    Inherits ButtonEdit
  End Class

  Public Class MRUEdit
    Inherits ComboBoxEdit
  End Class

  Public Class CheckedComboBoxEdit
    Inherits ButtonEdit
  End Class

  Public Class ImageComboBoxEdit
    Inherits ComboBoxEdit
  End Class

  Public Class FontEdit
    Inherits ComboBoxEdit
  End Class

  Public Class CalcEdit
    Inherits ButtonEdit
  End Class

  Public Class ColorEdit
    Inherits ButtonEdit
  End Class

  Public Class ColorPickEdit
    Inherits ColorEdit
  End Class

  Public Class HyperLinkEdit
    Inherits ButtonEdit
  End Class

  Public Class ImageEdit
    Inherits ButtonEdit
  End Class

  Public Class PopupContainerEdit
    Inherits ButtonEdit
  End Class

  Public Class MemoExEdit
    Inherits ButtonEdit
  End Class

  ''' <summary>A multi-line text edit; its view info measures the wrapped text for real.</summary>
  Public Class MemoEdit
    Inherits TextEdit
    Public Sub New()
      Multiline = True
      WordWrap = True
    End Sub
    Public Function GetViewInfo() As ViewInfo.MemoEditViewInfo
      Return New ViewInfo.MemoEditViewInfo(Me)
    End Function
  End Class

  Public Class SpinEdit
    Inherits NumericUpDown
    Public Event EditValueChanged As EventHandler
    Public Overridable Property SuperTip As SuperToolTip
    Public ReadOnly Property Properties As New RepositoryItemSpinEdit(Me)

    <Bindable(True)>
    Public Overridable Property EditValue As Object
      Get
        Return Value
      End Get
      Set(value As Object)
        ' Nothing or DBNull becomes 0 here, so EditValue never reads back Nothing, unlike the
        ' DevExpress SpinEdit, which can hold a null EditValue and show it empty.
        Me.Value = If(value Is Nothing OrElse IsDBNull(value), 0D, Convert.ToDecimal(value))
      End Set
    End Property

    Protected Overrides Sub OnValueChanged(ByVal e As EventArgs)
      MyBase.OnValueChanged(e)
      RaiseEvent EditValueChanged(Me, e)
    End Sub
  End Class

  ''' <summary>A click sets EditValue, as code does.</summary>
  Public Class CheckEdit
    Inherits CheckBox
    Public Event EditValueChanged As EventHandler
    Public Overridable Property SuperTip As SuperToolTip
    Public ReadOnly Property Properties As New RepositoryItemCheckEdit(Me)

    Public Sub New()
      AutoCheck = False
    End Sub

    Protected Overrides Sub OnClick(ByVal e As EventArgs)
      EditValue = Not Checked
      MyBase.OnClick(e)
    End Sub

    <Bindable(True)>
    Public Overridable Property EditValue As Object
      Get
        Return Checked
      End Get
      Set(value As Object)
        Checked = Not (value Is Nothing OrElse IsDBNull(value)) AndAlso Convert.ToBoolean(value)
      End Set
    End Property

    Protected Overrides Sub OnCheckedChanged(ByVal e As EventArgs)
      MyBase.OnCheckedChanged(e)
      RaiseEvent EditValueChanged(Me, e)
    End Sub
  End Class

  ''' <summary>
  ''' A drop-down list over Properties.DataSource; EditValue is the ValueMember of the chosen row,
  ''' or a value set from code that no row holds, and Nothing until one of them is given. Each
  ''' lookup keeps its own position in the list.
  ''' </summary>
  Public Class LookUpEdit
    Inherits ComboBox
    Public Property ToolTip As String
    Public Property EnterMoveNextControl As Boolean
    Public Event EditValueChanged As EventHandler
    Public Overridable Property SuperTip As SuperToolTip
    Public ReadOnly Property Properties As New RepositoryItemLookUpEdit(Me)
    Private _EditValue As Object
    Private _Setting As Boolean

    Public Sub New()
      DropDownStyle = ComboBoxStyle.DropDownList
    End Sub

    <Bindable(True)>
    Public Overridable Property EditValue As Object
      Get
        Return _EditValue
      End Get
      Set(value As Object)
        If Object.Equals(_EditValue, value) Then Return
        _EditValue = value
        SetList(Nothing)
        RaiseEvent EditValueChanged(Me, EventArgs.Empty)
      End Set
    End Property

    ''' <summary>Makes the change to the list, if one is given, and shows the row of EditValue without choosing one.</summary>
    Friend Sub SetList(ByVal change As Action)
      Dim setting As Boolean = _Setting
      _Setting = True
      If change IsNot Nothing Then change()
      If _EditValue Is Nothing OrElse IsDBNull(_EditValue) OrElse ValueMember = "" Then MyBase.SelectedIndex = -1 Else SelectedValue = _EditValue
      _Setting = setting
    End Sub

    Protected Overrides Sub OnBindingContextChanged(ByVal e As EventArgs)
      SetList(Sub() MyBase.OnBindingContextChanged(e))
    End Sub

    Protected Overrides Sub OnSelectedValueChanged(ByVal e As EventArgs)
      MyBase.OnSelectedValueChanged(e)
      If Not _Setting AndAlso MyBase.SelectedIndex >= 0 AndAlso Not Object.Equals(_EditValue, SelectedValue) Then
        _EditValue = SelectedValue
        RaiseEvent EditValueChanged(Me, e)
      End If
    End Sub
  End Class

  Public Class GridLookUpEdit
    Inherits LookUpEdit
  End Class

  Public Class SearchLookUpEdit
    Inherits GridLookUpEdit
  End Class

  Public Class DateEdit
    Inherits DateTimePicker
    Public Event EditValueChanged As EventHandler
    Public Overridable Property SuperTip As SuperToolTip

    <Bindable(True)>
    Public Overridable Property EditValue As Object
      Get
        Return Value
      End Get
      Set(value As Object)
        ' Nothing or DBNull leaves the date as it was, and EditValue always reads a DateTime,
        ' unlike DevExpress, where a null EditValue clears the date edit.
        If value IsNot Nothing AndAlso Not IsDBNull(value) Then Me.Value = Convert.ToDateTime(value)
      End Set
    End Property

    Protected Overrides Sub OnValueChanged(ByVal e As EventArgs)
      MyBase.OnValueChanged(e)
      RaiseEvent EditValueChanged(Me, e)
    End Sub
  End Class

  Public Class TimeEdit
    Inherits DateEdit
    Public Sub New()
      Format = DateTimePickerFormat.Time
    End Sub
  End Class

  Public Class PictureEdit
    Inherits PictureBox
    Public Overridable Property SuperTip As SuperToolTip
  End Class

  ''' <summary>Sizes itself to its text unless AutoSizeMode is None.</summary>
  Public Class LabelControl
    Inherits Label
    Private _AutoSizeMode As LabelAutoSizeMode
    Public Overridable Property SuperTip As SuperToolTip
    Public ReadOnly Property Appearance As New AppearanceObject

    Public Sub New()
      AutoSize = True
    End Sub

    Public Property AutoSizeMode As LabelAutoSizeMode
      Get
        Return _AutoSizeMode
      End Get
      Set(value As LabelAutoSizeMode)
        _AutoSizeMode = value
        ' Vertical only turns on AutoSize, which grows the label sideways on one line, unlike
        ' DevExpress, where Vertical keeps the width and wraps the text downwards.
        AutoSize = value <> LabelAutoSizeMode.None
      End Set
    End Property
  End Class

  Public Enum LabelAutoSizeMode
    [Default] = 0
    None = 1
    Horizontal = 2
    Vertical = 3
  End Enum

  Public Enum ImageLocation
    [Default] = 0
    MiddleLeft = 1
    MiddleCenter = 2
    MiddleRight = 3
    TopCenter = 4
    BottomCenter = 5
  End Enum

  Public Class BaseButton
    Inherits Button
    Public Property ToolTip As String
    ''' <summary>
    ''' Kept only; the image is placed by the Windows Forms ImageAlign, unlike DevExpress, where
    ''' this value places it.
    ''' </summary>
    Public Property ImageLocation As ImageLocation
    Public Overridable Property SuperTip As SuperToolTip
  End Class

  Public Class SimpleButton
    Inherits BaseButton
  End Class

  Public Class DropDownButton
    Inherits SimpleButton
  End Class

  Public Class CheckButton
    Inherits CheckBox
    Public Overridable Property SuperTip As SuperToolTip
    Public Sub New()
      Appearance = System.Windows.Forms.Appearance.Button
    End Sub
  End Class

  Public Class PanelControl
    Inherits Panel
    Implements ISupportInitialize
    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub
    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
    Public Overridable Property SuperTip As SuperToolTip
    Public Shadows Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
      Get
        ' Any border but NoBorder reads back as Default, so a Simple value set here returns
        ' Default, unlike DevExpress, where the value set is kept.
        Return If(MyBase.BorderStyle = System.Windows.Forms.BorderStyle.None, DevExpress.XtraEditors.Controls.BorderStyles.NoBorder, DevExpress.XtraEditors.Controls.BorderStyles.Default)
      End Get
      Set(value As DevExpress.XtraEditors.Controls.BorderStyles)
        MyBase.BorderStyle = If(value = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.FixedSingle)
      End Set
    End Property
  End Class

  Public Class GroupControl
    Inherits GroupBox
    Implements ISupportInitialize
    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub
    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
    Public Overridable Property SuperTip As SuperToolTip
  End Class

  Public Class RadioGroup
    Inherits GroupBox
    ''' <summary>
    ''' No items or EditValue here, unlike the DevExpress RadioGroup, which offers its
    ''' Properties.Items as radio buttons.
    ''' </summary>
    Public Overridable Property SuperTip As SuperToolTip
  End Class

  Public Class XtraScrollableControl
    Inherits ScrollableControl
  End Class

  Public Class ListBoxControl
    Inherits ListBox
    Public Overridable Property SuperTip As SuperToolTip
  End Class

  Public Class ImageListBoxControl
    Inherits ListBoxControl
  End Class

  Public Class CheckedListBoxControl
    Inherits CheckedListBox
    Public Overridable Property SuperTip As SuperToolTip
  End Class

  Public Class ProgressBarControl
    Inherits ProgressBar
    Public ReadOnly Property Properties As New RepositoryItemProgressBar(Me)
    Public Property EditValue As Object
      Get
        Return Value
      End Get
      Set(value As Object)
        Me.Value = Math.Min(Maximum, Math.Max(Minimum, If(value Is Nothing OrElse IsDBNull(value), 0, Convert.ToInt32(value))))
      End Set
    End Property
  End Class

  Public Class MarqueeProgressBarControl
    Inherits ProgressBarControl
    Public Sub New()
      Style = ProgressBarStyle.Marquee
    End Sub
  End Class

  Public Class TrackBarControl
    Inherits TrackBar
  End Class

  Public Class ZoomTrackBarControl
    Inherits TrackBarControl
  End Class

  Public Class RangeTrackBarControl
    Inherits TrackBar
  End Class

  Public Class RangeControl
    Inherits Control
  End Class

  Public Class BarCodeControl
    Inherits Control
  End Class

  Public Class FilterControl
    Inherits Control
  End Class

  Public Class DataNavigator
    Inherits Control
  End Class

  Public Class ControlNavigator
    Inherits Control
  End Class

  Public Class HScrollBar
    Inherits System.Windows.Forms.HScrollBar
  End Class

  Public Class VScrollBar
    Inherits System.Windows.Forms.VScrollBar
  End Class

  Public Class TileControl
    Inherits Panel
  End Class

  Public Class TileItem
    Inherits Component
  End Class

  Public Class XtraForm
    Inherits Form
    ''' <summary>
    ''' A new instance per form that nothing paints with and that ignores UserLookAndFeel.Default,
    ''' unlike DevExpress, where a form follows the default skin while UseDefaultLookAndFeel is
    ''' true.
    ''' </summary>
    Public ReadOnly Property LookAndFeel As New LookAndFeel.UserLookAndFeel
  End Class

  Public Class XtraUserControl
    Inherits UserControl
  End Class

  Public Class SplitContainerControl
    Inherits SplitContainer
  End Class

  Public Class SplitterControl
    Inherits Splitter
  End Class

  Public Class XtraMessageBoxForm
    Inherits XtraForm
  End Class

  ''' <summary>Shows a Windows Forms message box and returns its result.</summary>
  Public NotInheritable Class XtraMessageBox
    Public Shared Function Show(ByVal text As String) As DialogResult
      Return MessageBox.Show(text)
    End Function
    Public Shared Function Show(ByVal text As String, ByVal caption As String) As DialogResult
      Return MessageBox.Show(text, caption)
    End Function
    Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons) As DialogResult
      Return MessageBox.Show(text, caption, buttons)
    End Function
    Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon) As DialogResult
      Return MessageBox.Show(text, caption, buttons, icon)
    End Function
    Public Shared Function Show(ByVal text As String, ByVal caption As String, ByVal buttons As MessageBoxButtons, ByVal icon As MessageBoxIcon, ByVal defaultButton As MessageBoxDefaultButton) As DialogResult
      Return MessageBox.Show(text, caption, buttons, icon, defaultButton)
    End Function
  End Class
End Namespace

Namespace DevExpress.XtraEditors.ViewInfo
  Public Interface IHeightAdaptable
    Function CalcHeight(ByVal cache As Utils.Drawing.GraphicsCache, ByVal width As Integer) As Integer
  End Interface

  ''' <summary>Adds the border of the edit around a client rectangle.</summary>
  Public Class BorderPainter
    Private ReadOnly _Edit As Control
    Public Sub New(ByVal edit As Control)
      _Edit = edit
    End Sub
    Public Function CalcBoundsByClientRectangle(ByVal e As Utils.Drawing.ObjectInfoArgs) As Rectangle
      Dim border As Integer = (_Edit.Height - _Edit.ClientSize.Height) \ 2
      Dim r As Rectangle = e.Bounds
      r.Inflate(border, border)
      Return r
    End Function
  End Class

  ''' <summary>Measures the text of a memo edit as it wraps at a given width.</summary>
  Public Class MemoEditViewInfo
    Implements IHeightAdaptable
    Private ReadOnly _Edit As TextBoxBase
    Public Sub New(ByVal edit As TextBoxBase)
      _Edit = edit
    End Sub
    Public ReadOnly Property ClientRect As Rectangle
      Get
        Return _Edit.ClientRectangle
      End Get
    End Property
    Public ReadOnly Property MaskBoxRect As Rectangle
      Get
        Return _Edit.ClientRectangle
      End Get
    End Property
    Public ReadOnly Property BorderPainter As BorderPainter
      Get
        Return New BorderPainter(_Edit)
      End Get
    End Property
    Public Function CalcHeight(ByVal cache As Utils.Drawing.GraphicsCache, ByVal width As Integer) As Integer Implements IHeightAdaptable.CalcHeight
      Return TextRenderer.MeasureText(cache.Graphics, If(_Edit.Text = "", " ", _Edit.Text), _Edit.Font, New Size(Math.Max(width, 1), Integer.MaxValue), TextFormatFlags.WordBreak Or TextFormatFlags.TextBoxControl).Height
    End Function
  End Class
End Namespace

Namespace DevExpress.XtraEditors.Repository
  ''' <summary>Settings of an edit; each one that RaldeTia sets is applied to the owning control.</summary>
  Public Class RepositoryItem
    Implements ISupportInitialize
    Public Sub BeginInit() Implements ISupportInitialize.BeginInit
    End Sub
    Public Sub EndInit() Implements ISupportInitialize.EndInit
    End Sub
    Protected ReadOnly Owner As Control
    Public Sub New(ByVal owner As Control)
      Me.Owner = owner
    End Sub
    Public ReadOnly Property Appearance As New AppearanceObject
    ''' <summary>
    ''' Kept only and never shown, unlike DevExpress, where an edit with a null EditValue shows this
    ''' text.
    ''' </summary>
    Public Property NullText As String = ""
  End Class

  Public Class RepositoryItemTextEdit
    Inherits RepositoryItem
    Public Sub New(ByVal owner As Control)
      MyBase.New(owner)
    End Sub
    Public Property [ReadOnly] As Boolean
      Get
        Return CType(Owner, TextBoxBase).ReadOnly
      End Get
      Set(value As Boolean)
        CType(Owner, TextBoxBase).ReadOnly = value
      End Set
    End Property
    Public Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
      Get
        Return If(CType(Owner, TextBoxBase).BorderStyle = System.Windows.Forms.BorderStyle.None, DevExpress.XtraEditors.Controls.BorderStyles.NoBorder, DevExpress.XtraEditors.Controls.BorderStyles.Default)
      End Get
      Set(value As DevExpress.XtraEditors.Controls.BorderStyles)
        ' Every style but NoBorder becomes Fixed3D and reads back as Default, unlike DevExpress,
        ' where the border style set is kept.
        CType(Owner, TextBoxBase).BorderStyle = If(value = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder, System.Windows.Forms.BorderStyle.None, System.Windows.Forms.BorderStyle.Fixed3D)
      End Set
    End Property
    Public Property ScrollBars As ScrollBars
      Get
        Return CType(Owner, TextBox).ScrollBars
      End Get
      Set(value As ScrollBars)
        CType(Owner, TextBox).ScrollBars = value
      End Set
    End Property
  End Class

  Public Class RepositoryItemSpinEdit
    Inherits RepositoryItem
    Public Sub New(ByVal owner As Control)
      MyBase.New(owner)
    End Sub
  End Class

  Public Class RepositoryItemCheckEdit
    Inherits RepositoryItem
    Public Sub New(ByVal owner As Control)
      MyBase.New(owner)
    End Sub
  End Class

  Public Class RepositoryItemProgressBar
    Inherits RepositoryItem
    Public Sub New(ByVal owner As Control)
      MyBase.New(owner)
    End Sub
    Public Property Maximum As Integer
      Get
        Return CType(Owner, ProgressBar).Maximum
      End Get
      Set(value As Integer)
        CType(Owner, ProgressBar).Maximum = value
      End Set
    End Property
  End Class

  Public Class RepositoryItemLookUpEdit
    Inherits RepositoryItem
    Public Sub New(ByVal owner As Control)
      MyBase.New(owner)
    End Sub
    Private ReadOnly Property Combo As LookUpEdit
      Get
        Return CType(Owner, LookUpEdit)
      End Get
    End Property
    Private _DataSource As Object
    ''' <summary>The edit lists it through a BindingSource of its own, for a position of its own.</summary>
    Public Property DataSource As Object
      Get
        Return _DataSource
      End Get
      Set(value As Object)
        _DataSource = value
        Combo.SetList(Sub() Combo.DataSource = If(value Is Nothing, Nothing, New BindingSource(value, "")))
      End Set
    End Property
    Public Property DisplayMember As String
      Get
        Return Combo.DisplayMember
      End Get
      Set(value As String)
        Combo.SetList(Sub() Combo.DisplayMember = value)
      End Set
    End Property
    ''' <summary>
    ''' These five settings are only kept and change nothing in the list, unlike DevExpress, where
    ''' they shape the popup, the text box and the edit's buttons.
    ''' </summary>
    Public Property ShowHeader As Boolean = True
    Public Property ShowFooter As Boolean = True
    Public Property TextEditStyle As Controls.TextEditStyles
    Public Property SearchMode As Controls.SearchMode
    Public ReadOnly Property Buttons As New Controls.EditorButtonCollection
    Public Property ValueMember As String
      Get
        Return Combo.ValueMember
      End Get
      Set(value As String)
        Combo.SetList(Sub() Combo.ValueMember = value)
      End Set
    End Property
    ''' <summary>The index of the first data source row whose field holds the value, else -1.</summary>
    Public Function GetDataSourceRowIndex(ByVal fieldName As String, ByVal value As Object) As Integer
      Dim items As IList = Nothing
      If TypeOf DataSource Is IListSource Then items = CType(DataSource, IListSource).GetList() Else items = TryCast(DataSource, IList)
      If items Is Nothing Then Return -1
      Dim prop As PropertyDescriptor = ListBindingHelper.GetListItemProperties(items).Find(fieldName, True)
      For i As Integer = 0 To items.Count - 1
        If prop IsNot Nothing AndAlso Object.Equals(prop.GetValue(items(i)), value) Then Return i
      Next
      Return -1
    End Function
  End Class
End Namespace
