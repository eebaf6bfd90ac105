' Memo editor that compares its current text with a stored original. Edits, or changes to the
' comparison settings, raise E_MKEditValue_Compare, and reading MKEditValue_Different both answers
' and refreshes a tooltip holding the original text. The _sem_SuperTip flag stops that generated
' tooltip from replacing the outside one kept in _Original_Supertip. Separately, every text change
' re-measures the wrapped text and shows a vertical scrollbar only when the text no longer fits
' the control's height.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports FenlaRia

''' <summary>
''' Suggested font size Tahoma 9
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXMemoEdit
    Inherits DevExpress.XtraEditors.MemoEdit
    Implements IMKEditValueComparer
    Public Event E_MKEditValue_Compare As IMKEditValueComparer.E_MKEditValue_CompareEventHandler Implements IMKEditValueComparer.E_MKEditValue_Compare
    Private _Original_Supertip As DevExpress.Utils.SuperToolTip
    ''' <summary>
    ''' Set only around the tooltip assignment inside MKEditValue_Different, so that assignment is
    ''' not recorded as the original tooltip.
    ''' </summary>
    Private _sem_SuperTip As Boolean = False
    Public Overrides Property SuperTip As DevExpress.Utils.SuperToolTip Implements IMKEditValueComparer.SuperTip
        Get
            Return MyBase.SuperTip
        End Get
        Set(value As DevExpress.Utils.SuperToolTip)
            MyBase.SuperTip = value
            If Not _sem_SuperTip Then
                _Original_Supertip = value
            End If

        End Set
    End Property

    Private _MKEditValue_Compare As Object
    Public Property MKEditValue_Compare As Object Implements IMKEditValueComparer.MKEditValue_Compare
        Get
            Return _MKEditValue_Compare
        End Get
        Set(value As Object)
            _MKEditValue_Compare = value
            Check_Compare()
        End Set
    End Property

    Private _MKEnable_EditValue_Compare As Boolean = False
    ''' <summary>
    ''' Turn this option to true to activate EditValue comparing behaviour
    ''' </summary>
    <System.ComponentModel.Category("Appearance")> _
    <System.ComponentModel.DefaultValue(GetType(Boolean), "False")> _
    <System.ComponentModel.Description("Enable EditValue comparing behaviour")> _
    Public Property MKEnable_EditValue_Compare As Boolean Implements IMKEditValueComparer.MKEnable_EditValue_Compare
        Get
            Return _MKEnable_EditValue_Compare
        End Get
        Set(value As Boolean)
            ' Puts the outside tooltip back before the flag changes; the event raised afterwards
            ' lets a listener install a fresh generated one.
            SuperTip = _Original_Supertip
            _MKEnable_EditValue_Compare = value
            Check_Compare()
        End Set
    End Property

    Public ReadOnly Property MKEditValue_Different As Boolean Implements IMKEditValueComparer.MKEditValue_Different
        Get

            Dim supertip As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
            Dim supertip_setupArgs As DevExpress.Utils.SuperToolTipSetupArgs = New DevExpress.Utils.SuperToolTipSetupArgs
            If Not MKBoundLabel Is Nothing Then
                supertip_setupArgs.Title.Text = MKBoundLabel.Text.Replace(":", "").Trim()
            End If
            ' The original text follows the label and a blank line; NZ gives an empty-string
            ' fallback for a null original.
            supertip_setupArgs.Contents.Text = "Original value: " & vbCrLf & vbCrLf & cls_MKTypeConverter.NZ(Of String)(MKEditValue_Compare, "")
            supertip.Setup(supertip_setupArgs)

            _sem_SuperTip = True
            If Not Me.DesignMode AndAlso MKEnable_EditValue_Compare Then
                Me.SuperTip = supertip
            End If
            _sem_SuperTip = False

            ' Two Nothing values count as equal here, and a disabled comparison always yields
            ' False.
            Return MKEnable_EditValue_Compare AndAlso Not Object.Equals(EditValue, MKEditValue_Compare)

        End Get
    End Property

    Private Sub Check_Compare()

        RaiseEvent E_MKEditValue_Compare(Me, New EventArgs)

    End Sub

    Private Sub Handle_EditValueChanged(sender As Object, e As EventArgs) Handles MyBase.EditValueChanged

        Check_Compare()

    End Sub

    Private _MKBoundLabel As ctl_MKDXLabel
    Public Property MKBoundLabel As ctl_MKDXLabel Implements IMKEditValueComparer.MKBoundLabel
        Get
            Return _MKBoundLabel
        End Get
        Set(value As ctl_MKDXLabel)
            _MKBoundLabel = value
        End Set
    End Property

    ''' <summary>
    ''' Measures the height the wrapped text needs at the current text-area width, turns that into
    ''' border bounds through BorderPainter, and compares it with the control's Height. Example:
    ''' text needing 120 px in a control 80 px tall gets a vertical scrollbar; if it needs 60 px,
    ''' the scrollbars are removed.
    ''' </summary>
    Private Sub ctl_MKDXMemoEdit_TextChanged(sender As Object, e As EventArgs) Handles Me.TextChanged

        Dim inf As DevExpress.XtraEditors.ViewInfo.MemoEditViewInfo = CType(GetViewInfo(), DevExpress.XtraEditors.ViewInfo.MemoEditViewInfo)
        Dim g As DevExpress.Utils.Drawing.GraphicsCache = New DevExpress.Utils.Drawing.GraphicsCache(CreateGraphics)
        Dim needHeight As Integer = CType(inf, DevExpress.XtraEditors.ViewInfo.IHeightAdaptable).CalcHeight(g, inf.MaskBoxRect.Width)
        Dim info_objArgs As DevExpress.Utils.Drawing.ObjectInfoArgs = New DevExpress.Utils.Drawing.ObjectInfoArgs
        info_objArgs.Bounds = New Rectangle(0, 0, inf.ClientRect.Width, needHeight)
        Dim BorderRect As Rectangle = inf.BorderPainter.CalcBoundsByClientRectangle(info_objArgs)

        ' The GraphicsCache is created on each call and disposed once measuring is finished.
        g.Dispose()

        ' IIf returns Object, hence the cast back to ScrollBars.
        Properties.ScrollBars = CType(IIf(BorderRect.Height > Height, Windows.Forms.ScrollBars.Vertical, Windows.Forms.ScrollBars.None), Windows.Forms.ScrollBars)

    End Sub

End Class
