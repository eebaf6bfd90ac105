' Implements the progress window: a bar, a label built from a template, an optional log group, and
' Cancel and Hide buttons. The constructor sizes the window and picks which bar to show. The
' value, maximum-driven value, label and detail setters each end in RefreshLabelText, so the label
' tracks the latest numbers. The buttons only set flags that the owning code reads.
Imports System.Windows.Forms
Imports FenlaRia

Public Class frm_MKDXBaseform_Progress

    Dim _LabelText As String = ""

    Private _UserCancel As Boolean = False

    Dim _DetailText As String = ""
    ''' <summary>
    ''' This is public so the helper's loop can tell that the user hid the form and must not show it
    ''' again.
    ''' </summary>
    Public _ForceHide As Boolean = False

    Public Sub New(Optional ByVal Width As Integer = 400, _
                   Optional ByVal Height As Integer = 100, _
                   Optional ByVal Style As ProgressBarStyle = ProgressBarStyle.Marquee, _
                   Optional ByVal LogVisible As Boolean = False, _
                   Optional ByVal LabelText As String = "Please wait ({0} of {1})...", _
                   Optional ByVal CurrentValue As Integer = 0, _
                   Optional ByVal MaxValue As Integer = 100, _
                   Optional ByVal CancelVisible As Boolean = True)


        InitializeComponent()
        Me.Size = New Size(Width, Height)
        ' Blocks and Continuous use pb_Progress; Marquee and any other value use mpb_Progress.
        Select Case Style
            Case ProgressBarStyle.Blocks
                pb_Progress.Visible = True
                mpb_Progress.Visible = False
            Case ProgressBarStyle.Continuous
                pb_Progress.Visible = True
                mpb_Progress.Visible = False
            Case ProgressBarStyle.Marquee
                pb_Progress.Visible = False
                mpb_Progress.Visible = True
            Case Else
                pb_Progress.Visible = False
                mpb_Progress.Visible = True
        End Select
        gb_Log.Visible = LogVisible
        If LogVisible = False Then
            ' Without the log group the height is fixed at 60, overriding the Height argument.
            Me.Height = 60
        End If

        ' The maximum is set before the value. The CurrentValue setter renders the label while the
        ' template is still empty, so RefreshLabelText runs again once _LabelText is assigned.
        Me.MaxValue = MaxValue
        Me.CurrentValue = CurrentValue
        _LabelText = LabelText
        RefreshLabelText()
        btn_Cancel.Visible = CancelVisible
        lbl_Spacer.Visible = CancelVisible

    End Sub

    Public Property UserCancel As Boolean
        Get
            Return _UserCancel
        End Get
        Set(value As Boolean)
            _UserCancel = value
        End Set
    End Property
    'Format the Labeltext according to the available <0,1,2> positions
    Public Sub RefreshLabelText()
        ' With the template "Please wait ({0} of {1})...", value 3 and maximum 10, the label reads
        ' "Please wait (3 of 10)..."; {2} takes DetailText.
        lbl_Progress.Text = _LabelText.Replace("{0}", ((CurrentValue))).Replace("{1}", MaxValue).Replace("{2}", DetailText)
    End Sub

    Public Property LabelText As String
        Get
            ' This returns the rendered text, not the template, so reading it and writing it back
            ' fixes the current numbers in place.
            Return lbl_Progress.Text
        End Get
        Set(value As String)

            _LabelText = value

            RefreshLabelText()
        End Set
    End Property

    Public Property MaxValue As Integer
        Get
            Return pb_Progress.Properties.Maximum
        End Get
        Set(value As Integer)
            pb_Progress.Properties.Maximum = value
        End Set
    End Property

    Public Property CurrentValue As Integer
        Get
            Return cls_MKTypeConverter.NZ(pb_Progress.EditValue, 0)
        End Get
        Set(value As Integer)
            ' An error from assigning the value is ignored, and the label is still refreshed.
            Try
                pb_Progress.EditValue = value
            Catch ex As Exception
            End Try
            RefreshLabelText()
        End Set
    End Property

    Public Property DetailText As String
        Get
            Return _DetailText
        End Get
        Set(value As String)
            Try
                _DetailText = value
            Catch ex As Exception
            End Try
            RefreshLabelText()
        End Set
    End Property

    Private Sub btn_Cancel_Click(sender As Object, e As EventArgs) Handles btn_Cancel.Click
        ' The form stays open; the helper turns this flag into WaitForCancel.
        Me.UserCancel = True
    End Sub

    Private Sub btn_Hide_Click(sender As Object, e As EventArgs) Handles btn_Hide.Click
        Me.Visible = False
        Me._ForceHide = True
    End Sub
End Class
