' Label that keeps the first text it receives and turns bold while any of up to five bound
' comparing editors reports a changed value. Assigning an editor to MKBoundControl1 to
' MKBoundControl5 wires its E_MKEditValue_Compare event through WithEvents. It also points the
' editor's MKBoundLabel back at this label, so the editor can title its tooltip with the label's
' text. Each such event re-checks all five slots in order and sets the style through
' SetMKFontStyle, which owns and disposes the fonts it creates.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports FenlaRia

''' <summary>
''' Suggested font size Tahoma 12
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXLabel
    Inherits DevExpress.XtraEditors.LabelControl


    ''' <summary>
    ''' Holds the text seen on the first TextChanged and stays fixed afterwards; it is Nothing until
    ''' then.
    ''' </summary>
    Private _OriginalText As Object = Nothing


    <System.ComponentModel.Browsable(False), System.ComponentModel.DesignerSerializationVisibilityAttribute(System.ComponentModel.DesignerSerializationVisibility.Hidden)> _
    Public Shadows Property OriginalText As String
        Get
            ' Returns the captured first text through cls_MKTypeConverter.NZ, with an empty-string
            ' fallback while nothing has been captured.
            Return cls_MKTypeConverter.NZ(Of String)(_OriginalText, "")
        End Get
        Set(value As String)

        End Set
    End Property

    Private Sub ctl_MKDXLabel_TextChanged(sender As Object, e As EventArgs) Handles MyBase.TextChanged

        ' Only the first change is recorded, so later edits to Text do not overwrite the stored
        ' original.
        If _OriginalText Is Nothing Then
            _OriginalText = MyBase.Text
        End If

    End Sub

    Public Overrides Property Text As String
        Get
            Return MyBase.Text
        End Get
        Set(value As String)
            ' Values flagged by cls_MKTypeConverter.isNULL, and Nothing, both clear the base text;
            ' any other value is passed on through ToString.
            If cls_MKTypeConverter.isNULL(value) Then
                MyBase.Text = Nothing
            ElseIf value Is Nothing Then
                MyBase.Text = Nothing
            Else
                MyBase.Text = value.ToString
            End If
        End Set
    End Property

#Region "Handle MKBoundControls"
    ''' <summary>
    ''' Assigning a WithEvents field moves the compare handler below from the previous editor to the
    ''' new one.
    ''' </summary>
    <CodeAnalysis.SuppressMessage("Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Private WithEvents _MKBoundControl1 As IMKEditValueComparer
    Public Property MKBoundControl1 As IMKEditValueComparer
        Get
            Return _MKBoundControl1
        End Get
        Set(value As IMKEditValueComparer)
            _MKBoundControl1 = value

            ' Besides storing the editor, the setter hands it this label as MKBoundLabel after a
            ' null check and a lookup of the interface by name; slots 2 to 5 repeat this pattern.
            If value IsNot Nothing AndAlso value.GetType().GetInterface("IMKEditValueComparer") IsNot Nothing Then
                value.MKBoundLabel = Me
            End If

        End Set
    End Property

    <CodeAnalysis.SuppressMessage("Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Private WithEvents _MKBoundControl2 As IMKEditValueComparer
    Public Property MKBoundControl2 As IMKEditValueComparer
        Get
            Return _MKBoundControl2
        End Get
        Set(value As IMKEditValueComparer)
            _MKBoundControl2 = value

            If value IsNot Nothing AndAlso value.GetType().GetInterface("IMKEditValueComparer") IsNot Nothing Then
                value.MKBoundLabel = Me
            End If

        End Set
    End Property

    <CodeAnalysis.SuppressMessage("Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Private WithEvents _MKBoundControl3 As IMKEditValueComparer
    Public Property MKBoundControl3 As IMKEditValueComparer
        Get
            Return _MKBoundControl3
        End Get
        Set(value As IMKEditValueComparer)
            _MKBoundControl3 = value

            If value IsNot Nothing AndAlso value.GetType().GetInterface("IMKEditValueComparer") IsNot Nothing Then
                value.MKBoundLabel = Me
            End If

        End Set
    End Property

    <CodeAnalysis.SuppressMessage("Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Private WithEvents _MKBoundControl4 As IMKEditValueComparer
    Public Property MKBoundControl4 As IMKEditValueComparer
        Get
            Return _MKBoundControl4
        End Get
        Set(value As IMKEditValueComparer)
            _MKBoundControl4 = value

            If value IsNot Nothing AndAlso value.GetType().GetInterface("IMKEditValueComparer") IsNot Nothing Then
                value.MKBoundLabel = Me
            End If

        End Set
    End Property

    <CodeAnalysis.SuppressMessage("Performance", "CA1811:AvoidUncalledPrivateCode")> _
    Private WithEvents _MKBoundControl5 As IMKEditValueComparer
    Public Property MKBoundControl5 As IMKEditValueComparer
        Get
            Return _MKBoundControl5
        End Get
        Set(value As IMKEditValueComparer)
            _MKBoundControl5 = value

            If value IsNot Nothing AndAlso value.GetType().GetInterface("IMKEditValueComparer") IsNot Nothing Then
                value.MKBoundLabel = Me
            End If

        End Set
    End Property

    ''' <summary>
    ''' Runs when any bound editor raises its compare event and checks every slot, not just the
    ''' sender, so the label stays bold while any editor still differs. Example: slot 1 unchanged
    ''' and slot 2 different gives Bold and returns before slots 3 to 5 are read. Reading
    ''' MKEditValue_Different on these editors also rebuilds their tooltips, so unread slots keep
    ''' their previous tooltip.
    ''' </summary>
    Private Sub Handle_MKBoundControls_EditValue_Compare(ByRef sender As IMKEditValueComparer, e As EventArgs) _
   Handles _MKBoundControl1.E_MKEditValue_Compare, _MKBoundControl2.E_MKEditValue_Compare, _MKBoundControl3.E_MKEditValue_Compare, _MKBoundControl4.E_MKEditValue_Compare, _MKBoundControl5.E_MKEditValue_Compare

        If Not _MKBoundControl1 Is Nothing Then
            If _MKBoundControl1.MKEditValue_Different Then
                SetMKFontStyle(FontStyle.Bold)
                Exit Sub
            End If
        End If

        If Not _MKBoundControl2 Is Nothing Then
            If _MKBoundControl2.MKEditValue_Different Then
                SetMKFontStyle(FontStyle.Bold)
                Exit Sub
            End If
        End If

        If Not _MKBoundControl3 Is Nothing Then
            If _MKBoundControl3.MKEditValue_Different Then
                SetMKFontStyle(FontStyle.Bold)
                Exit Sub
            End If
        End If

        If Not _MKBoundControl4 Is Nothing Then
            If _MKBoundControl4.MKEditValue_Different Then
                SetMKFontStyle(FontStyle.Bold)
                Exit Sub
            End If
        End If

        If Not _MKBoundControl5 Is Nothing Then
            If _MKBoundControl5.MKEditValue_Different Then
                SetMKFontStyle(FontStyle.Bold)
                Exit Sub
            End If
        End If

        ' Reached only when no assigned slot reports a difference, including when all slots are
        ' empty.
        SetMKFontStyle(FontStyle.Regular)

    End Sub

    ''' <summary>
    ''' The last font this label created; only this font is ever disposed here, never one assigned
    ''' from outside.
    ''' </summary>
    Private _MKCreatedFont As Font = Nothing

    Private Sub SetMKFontStyle(style As FontStyle)
        ' Skipping an unchanged style avoids allocating a new Font on every compare event.
        If Font.Style = style Then Exit Sub
        Dim oldFont As Font = _MKCreatedFont
        _MKCreatedFont = New Font(Font.FontFamily, Font.Size, style)
        ' The new font is assigned before the old one is disposed, so the label never holds a
        ' disposed font.
        Font = _MKCreatedFont
        If oldFont IsNot Nothing Then oldFont.Dispose()
    End Sub

#End Region

End Class
