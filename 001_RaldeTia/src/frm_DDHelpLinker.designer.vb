<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_DDHelpLinker
    Inherits RaldeTia.frm_Baseform_Close

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.gbForm = New RaldeTia.ctl_MKDXGroupBox()
        Me.ddtbForm_Anker = New RaldeTia.ctl_MKDXTextEdit
        Me.ddcbForm_Topic = New RaldeTia.ctl_MKDXLookupEdit
        Me.ddlForm_Anker = New RaldeTia.ctl_MKDXLabel
        Me.ddlForm_Topic = New RaldeTia.ctl_MKDXLabel
        Me.ddbForm_Del = New RaldeTia.ctl_MKDXSimpleButton
        Me.ddbForm_Add = New RaldeTia.ctl_MKDXSimpleButton
        Me.ddlForm_FormName = New RaldeTia.ctl_MKDXLabel
        Me.ddlForm_Quelle = New RaldeTia.ctl_MKDXLabel
        Me.gbFormControl = New RaldeTia.ctl_MKDXGroupBox()
        Me.ddtbFormControl_Anker = New RaldeTia.ctl_MKDXTextEdit
        Me.ddcbFormControl_Topic = New RaldeTia.ctl_MKDXLookupEdit
        Me.ddlFormControl_Anker = New RaldeTia.ctl_MKDXLabel
        Me.ddlFormControl_Topic = New RaldeTia.ctl_MKDXLabel
        Me.ddbFormControl_Del = New RaldeTia.ctl_MKDXSimpleButton
        Me.ddbFormControl_Add = New RaldeTia.ctl_MKDXSimpleButton
        Me.ddlFormControl_FormControlName = New RaldeTia.ctl_MKDXLabel
        Me.ddlFormControl_Quelle = New RaldeTia.ctl_MKDXLabel
        Me.ddbGrundeinstellungen = New RaldeTia.ctl_MKDXSimpleButton
        CType(Me.pnlButtom, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlButtom.SuspendLayout()
        CType(Me.pnlMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlMain.SuspendLayout()
        CType(Me.gbForm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbForm.SuspendLayout()
        CType(Me.ddtbForm_Anker.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ddcbForm_Topic.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gbFormControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbFormControl.SuspendLayout()
        CType(Me.ddtbFormControl_Anker.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ddcbFormControl_Topic.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pnlButtom
        '
        Me.pnlButtom.Controls.Add(Me.ddbGrundeinstellungen)
        Me.pnlButtom.Location = New System.Drawing.Point(0, 243)
        Me.pnlButtom.Controls.SetChildIndex(Me.btnClose, 0)
        Me.pnlButtom.Controls.SetChildIndex(Me.ddbGrundeinstellungen, 0)
        '
        'pnlMain
        '
        Me.pnlMain.Controls.Add(Me.gbFormControl)
        Me.pnlMain.Controls.Add(Me.gbForm)
        Me.pnlMain.Size = New System.Drawing.Size(425, 243)
        '
        'gbForm
        '
        Me.gbForm.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.gbForm.Controls.Add(Me.ddtbForm_Anker)
        Me.gbForm.Controls.Add(Me.ddcbForm_Topic)
        Me.gbForm.Controls.Add(Me.ddlForm_Anker)
        Me.gbForm.Controls.Add(Me.ddlForm_Topic)
        Me.gbForm.Controls.Add(Me.ddbForm_Del)
        Me.gbForm.Controls.Add(Me.ddbForm_Add)
        Me.gbForm.Controls.Add(Me.ddlForm_FormName)
        Me.gbForm.Controls.Add(Me.ddlForm_Quelle)
        Me.gbForm.Location = New System.Drawing.Point(0, 1)
        Me.gbForm.Name = "gbForm"
        Me.gbForm.Size = New System.Drawing.Size(425, 121)
        Me.gbForm.TabIndex = 0
        Me.gbForm.Text = "Verknüpfung mit Form (vorhanden|fehlt)"
        '
        'ddtbForm_Anker
        '
        Me.ddtbForm_Anker.EnterMoveNextControl = True
        Me.ddtbForm_Anker.Location = New System.Drawing.Point(45, 63)
        Me.ddtbForm_Anker.MKBoundLabel = Nothing
        Me.ddtbForm_Anker.MKEditValue_Compare = Nothing
        Me.ddtbForm_Anker.Name = "ddtbForm_Anker"
        Me.ddtbForm_Anker.Size = New System.Drawing.Size(377, 20)
        Me.ddtbForm_Anker.TabIndex = 6
        '
        'ddcbForm_Topic
        '
        Me.ddcbForm_Topic.EnterMoveNextControl = True
        Me.ddcbForm_Topic.Location = New System.Drawing.Point(45, 40)
        Me.ddcbForm_Topic.MKBoundLabel = Nothing
        Me.ddcbForm_Topic.MKEditValue_Compare = Nothing
        Me.ddcbForm_Topic.Name = "ddcbForm_Topic"
        Me.ddcbForm_Topic.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ddcbForm_Topic.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.ddcbForm_Topic.Properties.ShowFooter = False
        Me.ddcbForm_Topic.Properties.ShowHeader = False
        Me.ddcbForm_Topic.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.ddcbForm_Topic.Size = New System.Drawing.Size(377, 20)
        Me.ddcbForm_Topic.TabIndex = 5
        '
        'ddlForm_Anker
        '
        Me.ddlForm_Anker.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ddlForm_Anker.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.ddlForm_Anker.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ddlForm_Anker.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ddlForm_Anker.Location = New System.Drawing.Point(5, 66)
        Me.ddlForm_Anker.MKBoundControl1 = Nothing
        Me.ddlForm_Anker.MKBoundControl2 = Nothing
        Me.ddlForm_Anker.MKBoundControl3 = Nothing
        Me.ddlForm_Anker.MKBoundControl4 = Nothing
        Me.ddlForm_Anker.MKBoundControl5 = Nothing
        Me.ddlForm_Anker.Name = "ddlForm_Anker"
        Me.ddlForm_Anker.Padding = New System.Windows.Forms.Padding(2, 2, 1, 2)
        Me.ddlForm_Anker.Size = New System.Drawing.Size(32, 13)
        Me.ddlForm_Anker.TabIndex = 4
        Me.ddlForm_Anker.Text = "Anker:"
        '
        'ddlForm_Topic
        '
        Me.ddlForm_Topic.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ddlForm_Topic.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.ddlForm_Topic.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ddlForm_Topic.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ddlForm_Topic.Location = New System.Drawing.Point(5, 43)
        Me.ddlForm_Topic.MKBoundControl1 = Nothing
        Me.ddlForm_Topic.MKBoundControl2 = Nothing
        Me.ddlForm_Topic.MKBoundControl3 = Nothing
        Me.ddlForm_Topic.MKBoundControl4 = Nothing
        Me.ddlForm_Topic.MKBoundControl5 = Nothing
        Me.ddlForm_Topic.Name = "ddlForm_Topic"
        Me.ddlForm_Topic.Padding = New System.Windows.Forms.Padding(2, 2, 1, 2)
        Me.ddlForm_Topic.Size = New System.Drawing.Size(29, 13)
        Me.ddlForm_Topic.TabIndex = 3
        Me.ddlForm_Topic.Text = "Topic:"
        '
        'ddbForm_Del
        '
        Me.ddbForm_Del.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.ddbForm_Del.Location = New System.Drawing.Point(342, 89)
        Me.ddbForm_Del.Name = "ddbForm_Del"
        Me.ddbForm_Del.Size = New System.Drawing.Size(80, 23)
        Me.ddbForm_Del.TabIndex = 2
        Me.ddbForm_Del.Text = "Entfernen"
        '
        'ddbForm_Add
        '
        Me.ddbForm_Add.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.ddbForm_Add.Location = New System.Drawing.Point(256, 89)
        Me.ddbForm_Add.Name = "ddbForm_Add"
        Me.ddbForm_Add.Size = New System.Drawing.Size(80, 23)
        Me.ddbForm_Add.TabIndex = 2
        Me.ddbForm_Add.Text = "Hinzufügen"
        '
        'ddlForm_FormName
        '
        Me.ddlForm_FormName.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ddlForm_FormName.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.ddlForm_FormName.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ddlForm_FormName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ddlForm_FormName.Location = New System.Drawing.Point(45, 23)
        Me.ddlForm_FormName.MKBoundControl1 = Nothing
        Me.ddlForm_FormName.MKBoundControl2 = Nothing
        Me.ddlForm_FormName.MKBoundControl3 = Nothing
        Me.ddlForm_FormName.MKBoundControl4 = Nothing
        Me.ddlForm_FormName.MKBoundControl5 = Nothing
        Me.ddlForm_FormName.Name = "ddlForm_FormName"
        Me.ddlForm_FormName.Padding = New System.Windows.Forms.Padding(2, 2, 1, 2)
        Me.ddlForm_FormName.Size = New System.Drawing.Size(377, 13)
        Me.ddlForm_FormName.TabIndex = 1
        Me.ddlForm_FormName.Text = "Formname"
        '
        'ddlForm_Quelle
        '
        Me.ddlForm_Quelle.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ddlForm_Quelle.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.ddlForm_Quelle.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ddlForm_Quelle.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ddlForm_Quelle.Location = New System.Drawing.Point(5, 23)
        Me.ddlForm_Quelle.MKBoundControl1 = Nothing
        Me.ddlForm_Quelle.MKBoundControl2 = Nothing
        Me.ddlForm_Quelle.MKBoundControl3 = Nothing
        Me.ddlForm_Quelle.MKBoundControl4 = Nothing
        Me.ddlForm_Quelle.MKBoundControl5 = Nothing
        Me.ddlForm_Quelle.Name = "ddlForm_Quelle"
        Me.ddlForm_Quelle.Padding = New System.Windows.Forms.Padding(2, 2, 1, 2)
        Me.ddlForm_Quelle.Size = New System.Drawing.Size(34, 13)
        Me.ddlForm_Quelle.TabIndex = 0
        Me.ddlForm_Quelle.Text = "Quelle:"
        '
        'gbFormControl
        '
        Me.gbFormControl.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.gbFormControl.Controls.Add(Me.ddtbFormControl_Anker)
        Me.gbFormControl.Controls.Add(Me.ddcbFormControl_Topic)
        Me.gbFormControl.Controls.Add(Me.ddlFormControl_Anker)
        Me.gbFormControl.Controls.Add(Me.ddlFormControl_Topic)
        Me.gbFormControl.Controls.Add(Me.ddbFormControl_Del)
        Me.gbFormControl.Controls.Add(Me.ddbFormControl_Add)
        Me.gbFormControl.Controls.Add(Me.ddlFormControl_FormControlName)
        Me.gbFormControl.Controls.Add(Me.ddlFormControl_Quelle)
        Me.gbFormControl.Location = New System.Drawing.Point(0, 121)
        Me.gbFormControl.Name = "gbFormControl"
        Me.gbFormControl.Size = New System.Drawing.Size(425, 120)
        Me.gbFormControl.TabIndex = 1
        Me.gbFormControl.Text = "Verknüpfung mit Form und Control (vorhanden|fehlt)"
        '
        'ddtbFormControl_Anker
        '
        Me.ddtbFormControl_Anker.EnterMoveNextControl = True
        Me.ddtbFormControl_Anker.Location = New System.Drawing.Point(45, 66)
        Me.ddtbFormControl_Anker.MKBoundLabel = Nothing
        Me.ddtbFormControl_Anker.MKEditValue_Compare = Nothing
        Me.ddtbFormControl_Anker.Name = "ddtbFormControl_Anker"
        Me.ddtbFormControl_Anker.Size = New System.Drawing.Size(377, 20)
        Me.ddtbFormControl_Anker.TabIndex = 6
        '
        'ddcbFormControl_Topic
        '
        Me.ddcbFormControl_Topic.EnterMoveNextControl = True
        Me.ddcbFormControl_Topic.Location = New System.Drawing.Point(45, 40)
        Me.ddcbFormControl_Topic.MKBoundLabel = Nothing
        Me.ddcbFormControl_Topic.MKEditValue_Compare = Nothing
        Me.ddcbFormControl_Topic.Name = "ddcbFormControl_Topic"
        Me.ddcbFormControl_Topic.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ddcbFormControl_Topic.Properties.SearchMode = DevExpress.XtraEditors.Controls.SearchMode.OnlyInPopup
        Me.ddcbFormControl_Topic.Properties.ShowFooter = False
        Me.ddcbFormControl_Topic.Properties.ShowHeader = False
        Me.ddcbFormControl_Topic.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.Standard
        Me.ddcbFormControl_Topic.Size = New System.Drawing.Size(377, 20)
        Me.ddcbFormControl_Topic.TabIndex = 5
        '
        'ddlFormControl_Anker
        '
        Me.ddlFormControl_Anker.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ddlFormControl_Anker.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.ddlFormControl_Anker.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ddlFormControl_Anker.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ddlFormControl_Anker.Location = New System.Drawing.Point(5, 69)
        Me.ddlFormControl_Anker.MKBoundControl1 = Nothing
        Me.ddlFormControl_Anker.MKBoundControl2 = Nothing
        Me.ddlFormControl_Anker.MKBoundControl3 = Nothing
        Me.ddlFormControl_Anker.MKBoundControl4 = Nothing
        Me.ddlFormControl_Anker.MKBoundControl5 = Nothing
        Me.ddlFormControl_Anker.Name = "ddlFormControl_Anker"
        Me.ddlFormControl_Anker.Padding = New System.Windows.Forms.Padding(2, 2, 1, 2)
        Me.ddlFormControl_Anker.Size = New System.Drawing.Size(32, 13)
        Me.ddlFormControl_Anker.TabIndex = 4
        Me.ddlFormControl_Anker.Text = "Anker:"
        '
        'ddlFormControl_Topic
        '
        Me.ddlFormControl_Topic.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ddlFormControl_Topic.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.ddlFormControl_Topic.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ddlFormControl_Topic.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ddlFormControl_Topic.Location = New System.Drawing.Point(5, 43)
        Me.ddlFormControl_Topic.MKBoundControl1 = Nothing
        Me.ddlFormControl_Topic.MKBoundControl2 = Nothing
        Me.ddlFormControl_Topic.MKBoundControl3 = Nothing
        Me.ddlFormControl_Topic.MKBoundControl4 = Nothing
        Me.ddlFormControl_Topic.MKBoundControl5 = Nothing
        Me.ddlFormControl_Topic.Name = "ddlFormControl_Topic"
        Me.ddlFormControl_Topic.Padding = New System.Windows.Forms.Padding(2, 2, 1, 2)
        Me.ddlFormControl_Topic.Size = New System.Drawing.Size(29, 13)
        Me.ddlFormControl_Topic.TabIndex = 3
        Me.ddlFormControl_Topic.Text = "Topic:"
        '
        'ddbFormControl_Del
        '
        Me.ddbFormControl_Del.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.ddbFormControl_Del.Location = New System.Drawing.Point(342, 91)
        Me.ddbFormControl_Del.Name = "ddbFormControl_Del"
        Me.ddbFormControl_Del.Size = New System.Drawing.Size(80, 23)
        Me.ddbFormControl_Del.TabIndex = 2
        Me.ddbFormControl_Del.Text = "Entfernen"
        '
        'ddbFormControl_Add
        '
        Me.ddbFormControl_Add.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.ddbFormControl_Add.Location = New System.Drawing.Point(256, 91)
        Me.ddbFormControl_Add.Name = "ddbFormControl_Add"
        Me.ddbFormControl_Add.Size = New System.Drawing.Size(80, 23)
        Me.ddbFormControl_Add.TabIndex = 2
        Me.ddbFormControl_Add.Text = "Hinzufügen"
        '
        'ddlFormControl_FormControlName
        '
        Me.ddlFormControl_FormControlName.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ddlFormControl_FormControlName.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.ddlFormControl_FormControlName.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ddlFormControl_FormControlName.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ddlFormControl_FormControlName.Location = New System.Drawing.Point(45, 23)
        Me.ddlFormControl_FormControlName.MKBoundControl1 = Nothing
        Me.ddlFormControl_FormControlName.MKBoundControl2 = Nothing
        Me.ddlFormControl_FormControlName.MKBoundControl3 = Nothing
        Me.ddlFormControl_FormControlName.MKBoundControl4 = Nothing
        Me.ddlFormControl_FormControlName.MKBoundControl5 = Nothing
        Me.ddlFormControl_FormControlName.Name = "ddlFormControl_FormControlName"
        Me.ddlFormControl_FormControlName.Padding = New System.Windows.Forms.Padding(2, 2, 1, 2)
        Me.ddlFormControl_FormControlName.Size = New System.Drawing.Size(377, 13)
        Me.ddlFormControl_FormControlName.TabIndex = 1
        Me.ddlFormControl_FormControlName.Text = "Formname-Controlname"
        '
        'ddlFormControl_Quelle
        '
        Me.ddlFormControl_Quelle.Appearance.BackColor = System.Drawing.Color.Transparent
        Me.ddlFormControl_Quelle.Appearance.BackColor2 = System.Drawing.Color.Transparent
        Me.ddlFormControl_Quelle.Appearance.ForeColor = System.Drawing.Color.Black
        Me.ddlFormControl_Quelle.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.Vertical
        Me.ddlFormControl_Quelle.Location = New System.Drawing.Point(5, 23)
        Me.ddlFormControl_Quelle.MKBoundControl1 = Nothing
        Me.ddlFormControl_Quelle.MKBoundControl2 = Nothing
        Me.ddlFormControl_Quelle.MKBoundControl3 = Nothing
        Me.ddlFormControl_Quelle.MKBoundControl4 = Nothing
        Me.ddlFormControl_Quelle.MKBoundControl5 = Nothing
        Me.ddlFormControl_Quelle.Name = "ddlFormControl_Quelle"
        Me.ddlFormControl_Quelle.Padding = New System.Windows.Forms.Padding(2, 2, 1, 2)
        Me.ddlFormControl_Quelle.Size = New System.Drawing.Size(34, 13)
        Me.ddlFormControl_Quelle.TabIndex = 0
        Me.ddlFormControl_Quelle.Text = "Quelle:"
        '
        'ddbGrundeinstellungen
        '
        Me.ddbGrundeinstellungen.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.ddbGrundeinstellungen.Location = New System.Drawing.Point(8, 5)
        Me.ddbGrundeinstellungen.Name = "ddbGrundeinstellungen"
        Me.ddbGrundeinstellungen.Size = New System.Drawing.Size(111, 23)
        Me.ddbGrundeinstellungen.TabIndex = 3
        Me.ddbGrundeinstellungen.Text = "Grundeinstellungen"
        '
        'frm_DDHelpLinker
        '
        Me.ClientSize = New System.Drawing.Size(425, 276)
        Me.LookAndFeel.SkinName = "DDSkin_Lilian"
        Me.LookAndFeel.UseDefaultLookAndFeel = False
        Me.Name = "frm_DDHelpLinker"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "HelpLinker"
        CType(Me.pnlButtom, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlButtom.ResumeLayout(False)
        CType(Me.pnlMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlMain.ResumeLayout(False)
        CType(Me.gbForm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbForm.ResumeLayout(False)
        CType(Me.ddtbForm_Anker.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ddcbForm_Topic.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gbFormControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbFormControl.ResumeLayout(False)
        CType(Me.ddtbFormControl_Anker.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ddcbFormControl_Topic.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbForm As RaldeTia.ctl_MKDXGroupBox
    Friend WithEvents gbFormControl As RaldeTia.ctl_MKDXGroupBox
    Friend WithEvents ddlForm_Quelle As RaldeTia.ctl_MKDXLabel
    Friend WithEvents ddlFormControl_FormControlName As RaldeTia.ctl_MKDXLabel
    Friend WithEvents ddlFormControl_Quelle As RaldeTia.ctl_MKDXLabel
    Friend WithEvents ddlForm_FormName As RaldeTia.ctl_MKDXLabel
    Friend WithEvents ddbFormControl_Add As RaldeTia.ctl_MKDXSimpleButton
    Friend WithEvents ddbForm_Add As RaldeTia.ctl_MKDXSimpleButton
    Friend WithEvents ddlFormControl_Topic As RaldeTia.ctl_MKDXLabel
    Friend WithEvents ddlForm_Anker As RaldeTia.ctl_MKDXLabel
    Friend WithEvents ddlForm_Topic As RaldeTia.ctl_MKDXLabel
    Friend WithEvents ddtbFormControl_Anker As RaldeTia.ctl_MKDXTextEdit
    Friend WithEvents ddcbFormControl_Topic As RaldeTia.ctl_MKDXLookupEdit
    Friend WithEvents ddlFormControl_Anker As RaldeTia.ctl_MKDXLabel
    Friend WithEvents ddtbForm_Anker As RaldeTia.ctl_MKDXTextEdit
    Friend WithEvents ddcbForm_Topic As RaldeTia.ctl_MKDXLookupEdit
    Friend WithEvents ddbFormControl_Del As RaldeTia.ctl_MKDXSimpleButton
    Friend WithEvents ddbForm_Del As RaldeTia.ctl_MKDXSimpleButton
    Friend WithEvents ddbGrundeinstellungen As RaldeTia.ctl_MKDXSimpleButton
End Class
