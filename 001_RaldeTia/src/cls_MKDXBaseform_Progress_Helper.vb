''' <summary>
''' Shows a progress form from a background worker and lets the caller update it by setting plain
''' fields. The constructor only stores the settings. Start launches the worker, whose DoWork loads
''' skins, builds and shows the form, then loops copying changed label, value and detail fields onto
''' it. A click on the form's Cancel button only raises WaitForCancel for the caller to poll. The
''' loop ends when Close requests cancellation or Cancel is set true, and the form is then closed.
''' </summary>
Public Class cls_MKDXBaseform_Progress_Helper
    Private frm As frm_MKDXBaseform_Progress
    Private WithEvents bwJob_Progress As System.ComponentModel.BackgroundWorker
    ''' <summary>
    ''' The caller's thread writes these fields and the DoWork loop reads them; the form gets their
    ''' values only through that loop.
    ''' </summary>
    Dim _Width As Integer, _Height As Integer, _Style As Integer, _LogVisible As Integer, _LabelText As String, _CurrentValue As Integer, _DetailText As String, _MaxValue As Integer, _CancelVisible As Boolean
    Dim _Hide As Boolean = False
    Dim _Bonus_Skin_Path As String = ""
    Dim _SkinName As String = "" ' This variable stores the name of the seleted skin
    ''' <summary>
    ''' Set once the form reports a user cancel and never reset here.
    ''' </summary>
    Private _WaitForCancel As Boolean = False
    Private _Cancel As Boolean = False
    Public ReadOnly Property WaitForCancel As Boolean
        Get
            Return _WaitForCancel
        End Get
    End Property
    Public WriteOnly Property Cancel As Boolean
        Set(value As Boolean)
            _Cancel = value
        End Set
    End Property
    ''' <summary>
    ''' SkinName must not be Nothing, because DoWork reads its Length; an empty name skips loading a
    ''' named skin.
    ''' </summary>
    Public Sub New(SkinName As String,
                   Optional ByVal Width As Integer = 400,
                   Optional ByVal Height As Integer = 100,
                   Optional ByVal Style As ProgressBarStyle = ProgressBarStyle.Marquee,
                   Optional ByVal LogVisible As Boolean = False,
                   Optional ByVal LabelText As String = "Please wait ({0} of {1})...",
                   Optional ByVal CurrentValue As Integer = 0,
                   Optional ByVal MaxValue As Integer = 100,
                   Optional ByVal CancelVisible As Boolean = True)
        _Width = Width
        _Height = Height
        _Style = Style
        _LogVisible = LogVisible
        _LabelText = LabelText
        _CurrentValue = CurrentValue
        _MaxValue = MaxValue
        _CancelVisible = CancelVisible
        _SkinName = SkinName
    End Sub

    Public Sub Start()
        bwJob_Progress = New System.ComponentModel.BackgroundWorker
        bwJob_Progress.WorkerSupportsCancellation = True
        bwJob_Progress.WorkerReportsProgress = True
        bwJob_Progress.RunWorkerAsync()
    End Sub
    ''' <summary>
    ''' If Start was never called, the worker is Nothing; the exception is swallowed, so Close then
    ''' does nothing.
    ''' </summary>
    Public Sub Close()
        Try
            bwJob_Progress.CancelAsync()
        Catch ex As Exception

        End Try

    End Sub
    Public Property CurrentValue
        Get
            Return _CurrentValue
        End Get
        Set(value)
            _CurrentValue = value
        End Set
    End Property

    ''' <summary>
    ''' The loop sees the new value on its next pass; for example, 4 with the default step becomes
    ''' 5.
    ''' </summary>
    Public Sub IncreaseCurrentValue(Optional ByVal IncreaseStep As Integer = 1)
        Me.CurrentValue = Me.CurrentValue + IncreaseStep
    End Sub

    Public Property DetailText
        Get
            Return _DetailText
        End Get
        Set(value)
            _DetailText = value
        End Set
    End Property
    Public Property LabelText
        Get
            Return _LabelText
        End Get
        Set(value)
            _LabelText = value
        End Set
    End Property
    Private Sub bwJob_Progress_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles bwJob_Progress.DoWork

        ' These hold what the form already shows, so each pass pushes only the fields that changed
        ' since the last push.
        Dim _PreviousCurrentValue As Integer = _CurrentValue
        Dim _PreviousLabelText As String = _LabelText
        Dim _PreviousDetailText As String = _DetailText

        cls_MKDXSkin.Load_Bonus_Skin("DevExpress.BonusSkins")
        If _SkinName.Length > 0 Then
            cls_MKDXSkin.LoadSkin(_SkinName)
        End If

        frm = New frm_MKDXBaseform_Progress(_Width, _Height, _Style, _LogVisible, _LabelText, _CurrentValue, _MaxValue, _CancelVisible)
        frm.Show()
        While Not bwJob_Progress.CancellationPending

            ' The form is created on this thread, so DoEvents keeps it responsive while the loop
            ' polls.
            Application.DoEvents()

            If frm.Visible And _Hide Then frm.Visible = False
            ' The form is shown again only if the caller cleared Hide and the user did not press
            ' the form's own Hide button, which sets _ForceHide.
            If Not frm.Visible And Not _Hide And Not frm._ForceHide Then frm.Visible = True




            If _PreviousLabelText <> _LabelText Then
                _PreviousLabelText = _LabelText
                frm.LabelText = _LabelText
            End If

            If _PreviousCurrentValue <> _CurrentValue Then
                _PreviousCurrentValue = _CurrentValue
                frm.CurrentValue = _CurrentValue
            End If


            If _PreviousDetailText <> _DetailText Then
                _PreviousDetailText = _DetailText
                frm.DetailText = _DetailText
            End If


            ' A Cancel click does not stop the loop; it only lets the caller see the request
            ' through WaitForCancel.
            If frm.UserCancel Then _WaitForCancel = True

            If _Cancel Then Exit While

            End While
        frm.Close()

    End Sub


    Public Property Hide As Boolean
        Get
            Return _Hide
        End Get
        Set(value As Boolean)
            _Hide = value
        End Set
    End Property
End Class
