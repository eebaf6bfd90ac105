<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_MKDXMemoEdit
    Inherits RaldeTia.frm_MKDXBaseForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.memo_Main = New RaldeTia.ctl_MKDXMemoEdit()
        Me.btn_Close = New RaldeTia.ctl_MKDXSimpleButton()
        CType(Me.memo_Main.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'memo_Main
        '
        Me.memo_Main.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.memo_Main.Location = New System.Drawing.Point(3, 3)
        Me.memo_Main.MKBoundLabel = Nothing
        Me.memo_Main.MKEditValue_Compare = Nothing
        Me.memo_Main.Name = "memo_Main"
        Me.memo_Main.Properties.ScrollBars = System.Windows.Forms.ScrollBars.None
        Me.memo_Main.Size = New System.Drawing.Size(618, 410)
        Me.memo_Main.TabIndex = 0
        '
        'btn_Close
        '
        Me.btn_Close.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btn_Close.Location = New System.Drawing.Point(546, 416)
        Me.btn_Close.Name = "btn_Close"
        Me.btn_Close.Size = New System.Drawing.Size(75, 23)
        Me.btn_Close.TabIndex = 1
        Me.btn_Close.Text = "&Close"
        '
        'frm_MKDXMemoEdit
        '
        Me.ClientSize = New System.Drawing.Size(624, 442)
        Me.Controls.Add(Me.btn_Close)
        Me.Controls.Add(Me.memo_Main)
        Me.Name = "frm_MKDXMemoEdit"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        CType(Me.memo_Main.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btn_Close As RaldeTia.ctl_MKDXSimpleButton
    Public WithEvents memo_Main As RaldeTia.ctl_MKDXMemoEdit
End Class
