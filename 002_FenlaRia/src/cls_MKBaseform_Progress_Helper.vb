''' <summary>
''' Shows a progress form driven from a BackgroundWorker and lets the calling code update it through
''' properties. The constructor only stores the settings, and the form is created in DoWork after
''' Start. The worker loop compares cached copies of the label, value and detail text with the
''' shared fields and pushes only changed values to the form. It also applies the Hide flag on each
''' pass. A user cancel on the form only raises WaitForCancel. The loop ends when Close requests
''' cancellation or the caller sets Cancel, and then the form is closed.
''' </summary>
Public Class cls_MKBaseform_Progress_Helper
    Private frm As frm_MKBaseform_Progress

    Private WithEvents bwJob_Progress As System.ComponentModel.BackgroundWorker
    Private _Width As Integer
    Private _Height As Integer
    Private _Style As Integer
    Private _LogVisible As Integer
    Private _LabelText As String
    Private _CurrentValue As Integer
    Private _DetailText As String
    Private _MaxValue As Integer
    Private _CancelVisible As Boolean

    Private _Hide As Boolean = False

    Private _WaitForCancel As Boolean = False
    Private _Cancel As Boolean = False

    Public ReadOnly Property WaitForCancel() As Boolean
        Get
            Return _WaitForCancel
        End Get
    End Property

    Public WriteOnly Property Cancel() As Boolean
        Set(Value As Boolean)
            _Cancel = Value
        End Set
    End Property

    Public Property CurrentValue()
        Get
            Return _CurrentValue
        End Get
        Set(Value)
            _CurrentValue = Value
        End Set
    End Property

    Public Property DetailText()
        Get
            Return _DetailText
        End Get
        Set(Value)
            _DetailText = Value
        End Set
    End Property

    ''' <summary>
    ''' The property is untyped, so the addition happens on the stored value. For example, with
    ''' CurrentValue at 5 and a step of 2, it becomes 7, and the worker loop then sees 7 differ from
    ''' its cached 5 and sends 7 to the form.
    ''' </summary>
    Public Sub IncreaseCurrentValue(Optional IncreaseStep As Integer = 1)
        CurrentValue += IncreaseStep
    End Sub

    Public Property LabelText()
        Get
            Return _LabelText
        End Get
        Set(Value)
            _LabelText = Value
        End Set
    End Property

    ''' <summary>
    ''' The style is kept as an Integer and cast back to ProgressBarStyle when the form is built.
    ''' LabelText is handed to the form unformatted, including its {0} and {1} placeholders.
    ''' </summary>
    Public Sub New(Optional Width As Integer = 400, Optional Height As Integer = 100, _
                   Optional Style As System.Windows.Forms.ProgressBarStyle = System.Windows.Forms.ProgressBarStyle.Marquee, _
                   Optional LogVisible As Boolean = False, Optional LabelText As String = "Please wait ({0} of {1})...", Optional CurrentValue As Integer = 0, _
                   Optional MaxValue As Integer = 100, Optional CancelVisible As Boolean = True)
        Me._Width = Width
        Me._Height = Height
        Me._Style = Style
        Me._LogVisible = LogVisible
        Me._LabelText = LabelText
        Me._CurrentValue = CurrentValue
        Me._MaxValue = MaxValue
        Me._CancelVisible = CancelVisible
    End Sub

    ''' <summary>
    ''' A new worker is created on every call, and DoWork runs on its thread. Close needs this
    ''' worker, so Start must come first.
    ''' </summary>
    Public Sub Start()
        bwJob_Progress = New System.ComponentModel.BackgroundWorker

        bwJob_Progress.WorkerSupportsCancellation = True
        bwJob_Progress.WorkerReportsProgress = True
        bwJob_Progress.RunWorkerAsync()
    End Sub

    Public Sub Close()
        ' This sets CancellationPending, which the DoWork loop tests on each pass. The loop then
        ' ends and closes the form.
        bwJob_Progress.CancelAsync()
    End Sub

    Private Sub bwJob_Progress_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles bwJob_Progress.DoWork
        ' These snapshots let the loop detect changes, so the form is only written to when a value
        ' actually differs.
        Dim tmpCurrentValue As Integer = Me._CurrentValue
        Dim tmpLabelText As String = Me._LabelText
        Dim tmpDetailText As String = Me._DetailText
        Me.frm = New frm_MKBaseform_Progress(Me._Width, Me._Height, CType(Me._Style, System.Windows.Forms.ProgressBarStyle), Me._LogVisible, Me._LabelText, Me._CurrentValue, Me._MaxValue, Me._CancelVisible)

        frm.Show()

        ' The loop polls rather than blocking. DoEvents processes pending window messages between
        ' checks.
        While bwJob_Progress.CancellationPending = False
            System.Windows.Forms.Application.DoEvents()
            ' These two lines keep the form's visibility in line with the Hide property on every
            ' pass.
            If frm.Visible = True And Me._Hide = True Then frm.Visible = False
            If frm.Visible = False And Me._Hide = False Then frm.Visible = True

            If tmpLabelText <> Me._LabelText Then
                tmpLabelText = Me._LabelText
                frm.LabelText = Me._LabelText
            End If

            If tmpCurrentValue <> Me._CurrentValue Then
                tmpCurrentValue = Me._CurrentValue
                frm.CurrentValue = Me._CurrentValue
            End If

            If tmpDetailText <> Me._DetailText Then
                tmpDetailText = Me._DetailText
                frm.DetailText = Me._DetailText
            End If

            ' A user cancel only sets a flag. The caller must watch WaitForCancel and then set
            ' Cancel or call Close to end the loop.
            If frm.UserCancel = True Then Me._WaitForCancel = True
            If Me._Cancel = True Then Exit While
        End While

        ' Runs once the loop ends, whether by CancelAsync or by Cancel.
        frm.Close()
    End Sub

    Public Property Hide() As Boolean
        Get
            Return _Hide
        End Get
        Set(value As Boolean)
            _Hide = value
        End Set
    End Property
End Class
