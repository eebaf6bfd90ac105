<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_MKDXBaseform_Progress
    Inherits frm_MKDXBaseForm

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
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.pb_Progress = New RaldeTia.ctl_MKDXProgressBarControl()
        Me.lbl_Progress = New RaldeTia.ctl_MKDXLabel()
        Me.gb_Log = New RaldeTia.ctl_MKDXGroupBox()
        Me.txb_Log = New RaldeTia.ctl_MKDXMemoEdit()
        Me.pnl_Progress = New RaldeTia.ctl_MKDXPanel()
        Me.btn_Hide = New RaldeTia.ctl_MKDXSimpleButton()
        Me.mpb_Progress = New RaldeTia.ctl_MKDXMarqueeProgressBar()
        Me.lbl_Spacer = New RaldeTia.ctl_MKDXLabel()
        Me.btn_Cancel = New RaldeTia.ctl_MKDXSimpleButton()
        CType(Me.pb_Progress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gb_Log, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gb_Log.SuspendLayout()
        CType(Me.txb_Log.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pnl_Progress, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnl_Progress.SuspendLayout()
        CType(Me.mpb_Progress.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pb_Progress
        '
        Me.pb_Progress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.pb_Progress.Location = New System.Drawing.Point(2, 2)
        Me.pb_Progress.Name = "pb_Progress"
        Me.pb_Progress.Size = New System.Drawing.Size(294, 18)
        Me.pb_Progress.TabIndex = 0
        '
        'lbl_Progress
        '
        Me.lbl_Progress.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.lbl_Progress.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Center
        Me.lbl_Progress.Dock = System.Windows.Forms.DockStyle.Top
        Me.lbl_Progress.Location = New System.Drawing.Point(0, 0)
        Me.lbl_Progress.MKBoundControl1 = Nothing
        Me.lbl_Progress.MKBoundControl2 = Nothing
        Me.lbl_Progress.MKBoundControl3 = Nothing
        Me.lbl_Progress.MKBoundControl4 = Nothing
        Me.lbl_Progress.MKBoundControl5 = Nothing
        Me.lbl_Progress.Name = "lbl_Progress"
        Me.lbl_Progress.Size = New System.Drawing.Size(125, 13)
        Me.lbl_Progress.TabIndex = 1
        Me.lbl_Progress.Text = "Please wait ({0} of {1})..."
        '
        'gb_Log
        '
        Me.gb_Log.Controls.Add(Me.txb_Log)
        Me.gb_Log.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gb_Log.Location = New System.Drawing.Point(0, 35)
        Me.gb_Log.Name = "gb_Log"
        Me.gb_Log.Size = New System.Drawing.Size(398, 63)
        Me.gb_Log.TabIndex = 2
        '
        'txb_Log
        '
        Me.txb_Log.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txb_Log.Location = New System.Drawing.Point(2, 20)
        Me.txb_Log.MKBoundLabel = Nothing
        Me.txb_Log.MKEditValue_Compare = Nothing
        Me.txb_Log.Name = "txb_Log"
        Me.txb_Log.Properties.Appearance.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.txb_Log.Properties.Appearance.Options.UseBackColor = True
        Me.txb_Log.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.txb_Log.Properties.ReadOnly = True
        Me.txb_Log.Size = New System.Drawing.Size(394, 41)
        Me.txb_Log.TabIndex = 0
        '
        'pnl_Progress
        '
        Me.pnl_Progress.Controls.Add(Me.mpb_Progress)
        Me.pnl_Progress.Controls.Add(Me.pb_Progress)
        Me.pnl_Progress.Controls.Add(Me.lbl_Spacer)
        Me.pnl_Progress.Controls.Add(Me.btn_Hide)
        Me.pnl_Progress.Controls.Add(Me.btn_Cancel)
        Me.pnl_Progress.Dock = System.Windows.Forms.DockStyle.Top
        Me.pnl_Progress.Location = New System.Drawing.Point(0, 13)
        Me.pnl_Progress.Name = "pnl_Progress"
        Me.pnl_Progress.Size = New System.Drawing.Size(398, 22)
        Me.pnl_Progress.TabIndex = 1
        '
        'btn_Hide
        '
        Me.btn_Hide.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_Hide.Location = New System.Drawing.Point(296, 2)
        Me.btn_Hide.Name = "btn_Hide"
        Me.btn_Hide.Size = New System.Drawing.Size(50, 18)
        ToolTipTitleItem1.Text = "Hide"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Hide this progress window." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Note:" & Global.Microsoft.VisualBasic.ChrW(32) & "Calcu" & _
    "lations will still take place."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btn_Hide.SuperTip = SuperToolTip1
        Me.btn_Hide.TabIndex = 4
        Me.btn_Hide.Text = "&Hide"
        '
        'mpb_Progress
        '
        Me.mpb_Progress.Dock = System.Windows.Forms.DockStyle.Fill
        Me.mpb_Progress.EditValue = 0
        Me.mpb_Progress.Location = New System.Drawing.Point(2, 2)
        Me.mpb_Progress.Name = "mpb_Progress"
        Me.mpb_Progress.Size = New System.Drawing.Size(294, 18)
        Me.mpb_Progress.TabIndex = 3
        '
        'lbl_Spacer
        '
        Me.lbl_Spacer.Dock = System.Windows.Forms.DockStyle.Right
        Me.lbl_Spacer.Location = New System.Drawing.Point(296, 2)
        Me.lbl_Spacer.MKBoundControl1 = Nothing
        Me.lbl_Spacer.MKBoundControl2 = Nothing
        Me.lbl_Spacer.MKBoundControl3 = Nothing
        Me.lbl_Spacer.MKBoundControl4 = Nothing
        Me.lbl_Spacer.MKBoundControl5 = Nothing
        Me.lbl_Spacer.Name = "lbl_Spacer"
        Me.lbl_Spacer.Size = New System.Drawing.Size(0, 13)
        Me.lbl_Spacer.TabIndex = 1
        '
        'btn_Cancel
        '
        Me.btn_Cancel.Dock = System.Windows.Forms.DockStyle.Right
        Me.btn_Cancel.Location = New System.Drawing.Point(346, 2)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(50, 18)
        ToolTipTitleItem2.Text = "Cancel"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Cancel the process"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btn_Cancel.SuperTip = SuperToolTip2
        Me.btn_Cancel.TabIndex = 2
        Me.btn_Cancel.Text = "&Cancel"
        '
        'frm_MKDXBaseform_Progress
        '
        Me.ClientSize = New System.Drawing.Size(398, 98)
        Me.ControlBox = False
        Me.Controls.Add(Me.gb_Log)
        Me.Controls.Add(Me.pnl_Progress)
        Me.Controls.Add(Me.lbl_Progress)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frm_MKDXBaseform_Progress"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.TopMost = True
        CType(Me.pb_Progress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gb_Log, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gb_Log.ResumeLayout(False)
        CType(Me.txb_Log.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pnl_Progress, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnl_Progress.ResumeLayout(False)
        Me.pnl_Progress.PerformLayout()
        CType(Me.mpb_Progress.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pb_Progress As RaldeTia.ctl_MKDXProgressBarControl
    Friend WithEvents lbl_Progress As RaldeTia.ctl_MKDXLabel
    Friend WithEvents gb_Log As RaldeTia.ctl_MKDXGroupBox
    Friend WithEvents txb_Log As RaldeTia.ctl_MKDXMemoEdit
    Friend WithEvents pnl_Progress As RaldeTia.ctl_MKDXPanel
    Friend WithEvents lbl_Spacer As RaldeTia.ctl_MKDXLabel
    Friend WithEvents btn_Cancel As RaldeTia.ctl_MKDXSimpleButton
    Friend WithEvents mpb_Progress As RaldeTia.ctl_MKDXMarqueeProgressBar
    Friend WithEvents btn_Hide As RaldeTia.ctl_MKDXSimpleButton
End Class
