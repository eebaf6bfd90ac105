''' <summary>
''' Shows a progress dialog with a bar, a label built from a template and an optional cancel button.
''' The bar's own Maximum and Value hold the numbers. The label template replaces {0}, {1} and {2}
''' with the current value, the maximum and the detail text. Setting CurrentValue, DetailText or
''' LabelText redraws the label, but setting MaxValue does not. Cancel only sets UserCancel, which
''' the running work must poll.
''' </summary>
Public Class frm_MKBaseform_Progress
        ''' <summary>
        ''' Holds the raw template with placeholders; the LabelText getter returns the rendered
        ''' label instead.
        ''' </summary>
        Private _LabelText As String = ""
        Private _UserCancel As Boolean = False
        Private _DetailText As String = ""
        Public Sub New(Optional ByVal Width As Integer = 400,
                        Optional ByVal Height As Integer = 100,
                        Optional ByVal Style As ProgressBarStyle = ProgressBarStyle.Marquee,
                        Optional ByVal LogVisible As Boolean = False,
                        Optional ByVal LabelText As String = "Please wait ({0} of {1})...",
                        Optional ByVal CurrentValue As Integer = 0,
                        Optional ByVal MaxValue As Integer = 100,
                        Optional ByVal CancelVisible As Boolean = True
                        )
            ' Dieser Aufruf ist für den Designer erforderlich.
            InitializeComponent()

            ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
            Me.Size = New Drawing.Size(Width, Height)
            pb_Progress.Style = Style
            gb_Log.Visible = LogVisible
            ' Maximum must be set before Value because the bar rejects values above its Maximum.
            ' For example, 300 set while the maximum is still lower would be silently dropped by
            ' the CurrentValue setter.
            Me.MaxValue = MaxValue
            ' This setter already redraws the label, but _LabelText is still empty at this point,
            ' so the label stays blank until the next line sets the template.
            Me.CurrentValue = CurrentValue
            _LabelText = LabelText
            RefreshLabelText()
            btn_Cancel.Visible = CancelVisible
            lbl_Spacer.Visible = CancelVisible

        End Sub


        ''' <summary>
        ''' Becomes True when Cancel is clicked; only this setter sets it back to False.
        ''' </summary>
        Public Property UserCancel As Boolean
            '========================================================================================
            ' Get/Set-entity for the flag, whether the user has pressed cancel
            '========================================================================================
            Get
                Return _UserCancel
            End Get
            Set(value As Boolean)
                _UserCancel = value
            End Set
        End Property

        ''' <summary>
        ''' With the default template, CurrentValue 3 and MaxValue 10, the label reads "Please wait
        ''' (3 of 10)...". The integers are converted to text implicitly.
        ''' </summary>
        Public Sub RefreshLabelText()
            '========================================================================================
            ' This subroutine refreshes the text of the corresponding label, which also has its
            ' get/set property
            ' To print the label, changed, you have to execute the sub "RefreshLabelText"
            ' 
            ' input:    -
            ' return:   -
            '======================================================================================
            Me.lbl_Progress.Text = _LabelText.Replace("{0}", CurrentValue).Replace("{1}", MaxValue).Replace("{2}", DetailText)
        End Sub

        Public Property LabelText As String
            '========================================================================================
            ' Get/Set-entity for the labeltext – the formatted part of label, which will be printed
            '========================================================================================
            Get
                ' Writing this value back as LabelText stores the rendered numbers as a fixed
                ' template, so later progress would no longer update them.
                Return Me.lbl_Progress.Text()
            End Get
            Set(value As String)
                _LabelText = value
                RefreshLabelText()
            End Set
        End Property

        Property MaxValue As Integer
            '========================================================================================
            ' Get/Set-entity for the maxValue of the progressbar
            '========================================================================================
            Get
                Return Me.pb_Progress.Maximum
            End Get
            Set(value As Integer)
                ' Does not redraw the label; call RefreshLabelText or set CurrentValue afterwards.
                Me.pb_Progress.Maximum = value
            End Set
        End Property

        Property CurrentValue As Integer
            '========================================================================================
            ' Get/Set-entity for the current value (width of progressbar). 
            '========================================================================================
            Get
                Return Me.pb_Progress.Value
            End Get
            Set(value As Integer)
                ' An out-of-range value is ignored, and the label then shows the bar's unchanged
                ' value.
                Try
                    Me.pb_Progress.Value = value
                Catch ex As Exception
                End Try

                RefreshLabelText()
            End Set
        End Property

        Public Property DetailText As String
            '========================================================================================
            ' Get/Set-entity for the detail text ({2} in the labeltext). 
            '========================================================================================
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
        ' Does not close the form or stop any work.
        UserCancel = True
    End Sub
End Class
