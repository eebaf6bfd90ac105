' Extends the DevExpress check box in two ways. It can bold its own font and its bound label's
' font while checked. It can also compare its current value with a stored reference value.
' Changing the reference value, changing the enable flag, or any EditValueChanged raises
' E_MKEditValue_Compare. Reading MKEditValue_Different returns the comparison result and, as a
' side effect, installs a tooltip that shows the reference value. A guard flag lets that generated
' tooltip pass through the SuperTip setter without overwriting the saved external tooltip, which
' the enable setter puts back.
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.ViewInfo
Imports DevExpress.XtraEditors
Imports FenlaRia

<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXCheckEdit
    Inherits CheckEdit
    Implements IMKEditValueComparer

    Private _MKBoldOnTrue As Boolean = False
    <System.ComponentModel.DefaultValue(False)> _
    Public Property MKBoldOnTrue As Boolean
        Get
            Return _MKBoldOnTrue
        End Get
        Set(value As Boolean)
            _MKBoldOnTrue = value
            ' Reapplied here so the style matches the current value as soon as the option is
            ' switched on.
            Check_Bold_on_True()
        End Set
    End Property

    Public Overrides Property EditValue As Object
        Get
            Return MyBase.EditValue
        End Get
        Set(value As Object)
            MyBase.EditValue = value
            ' Restyles on every assignment; when the option is off nothing is touched, so the last
            ' applied style stays.
            Check_Bold_on_True()
        End Set
    End Property

    ''' <summary>
    ''' Only a boxed Boolean True counts as checked; Nothing, DBNull or False all take the regular
    ''' branch. Each call builds new Font objects from the current ones, changing only the style.
    ''' </summary>
    Private Sub Check_Bold_on_True()
        If _MKBoldOnTrue Then
            If Equals(Me.EditValue, True) Then
                Me.Font = New Font(Me.Font, FontStyle.Bold)
                If Me.MKBoundLabel IsNot Nothing Then Me.MKBoundLabel.Font = New Font(Me.MKBoundLabel.Font, FontStyle.Bold)
            Else
                Me.Font = New Font(Me.Font, FontStyle.Regular)
                If Me.MKBoundLabel IsNot Nothing Then Me.MKBoundLabel.Font = New Font(Me.MKBoundLabel.Font, FontStyle.Regular)
            End If
        End If
    End Sub

    Public Event E_MKEditValue_Compare As IMKEditValueComparer.E_MKEditValue_CompareEventHandler Implements IMKEditValueComparer.E_MKEditValue_Compare

    ''' <summary>
    ''' Tooltip assigned from outside, kept so the enable setter can restore it after
    ''' MKEditValue_Different has replaced it.
    ''' </summary>
    Private _Original_Supertip As DevExpress.Utils.SuperToolTip = Nothing
    Public Overrides Property SuperTip As SuperToolTip Implements IMKEditValueComparer.SuperTip
        Get
            Return MyBase.SuperTip
        End Get
        Set(value As SuperToolTip)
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
    <System.ComponentModel.Category("Appearance"), System.ComponentModel.Description("Enable EditValue comparing behaviour"), System.ComponentModel.DefaultValue(GetType(Boolean), "False")> _
    Public Property MKEnable_EditValue_Compare As Boolean Implements IMKEditValueComparer.MKEnable_EditValue_Compare
        Get
            Return _MKEnable_EditValue_Compare
        End Get
        Set(value As Boolean)
            ' Puts the saved tooltip back before the flag changes; because the guard is off, the
            ' setter also re-saves that same value.
            SuperTip = _Original_Supertip
            _MKEnable_EditValue_Compare = value
            Check_Compare()
        End Set
    End Property

    ''' <summary>
    ''' True only while MKEditValue_Different assigns its generated tooltip, so the SuperTip setter
    ''' does not record it as the original.
    ''' </summary>
    Private _sem_SuperTip As Boolean = False
    Public ReadOnly Property MKEditValue_Different As Boolean Implements IMKEditValueComparer.MKEditValue_Different
        Get
            Dim supertip As SuperToolTip = New SuperToolTip()
            Dim superTipArgs As SuperToolTipSetupArgs = New SuperToolTipSetupArgs()
            If Me.MKBoundLabel IsNot Nothing Then superTipArgs.Title.Text = Me.MKBoundLabel.Text.Replace(":", "").Trim()
            ' A null or empty reference shows NULL; otherwise it is converted to Boolean with
            ' False as the fallback and shown as yes or no.
            superTipArgs.Contents.Text = "Original value: " & IIf(cls_MKTypeConverter.IsNullNothingOrEmpty(Me.MKEditValue_Compare), "NULL", IIf(cls_MKTypeConverter.NZ(Of Boolean)(Me.MKEditValue_Compare, False), "'yes'", "'no'"))
            supertip.Setup(superTipArgs)
            _sem_SuperTip = True
            ' The generated tooltip is applied only at run time and only while comparison is
            ' enabled.
            If Not Me.DesignMode AndAlso Me.MKEnable_EditValue_Compare Then Me.SuperTip = supertip
            _sem_SuperTip = False

            ' Object.Equals compares boxed values by type and value, so True against True is
            ' equal, while True against the string "True" counts as different.
            Return Me.MKEnable_EditValue_Compare AndAlso Not Object.Equals(Me.EditValue, Me.MKEditValue_Compare)
        End Get
    End Property

    Private Sub Check_Compare()
        RaiseEvent E_MKEditValue_Compare(Me, New EventArgs)
    End Sub

    ''' <summary>
    ''' Catches value changes from any source, including user clicks, not only assignments through
    ''' the EditValue property.
    ''' </summary>
    Private Sub Handle_EditValueChanged(sender As Object, e As EventArgs) Handles Me.EditValueChanged
        Check_Compare()
    End Sub

    ''' <summary>
    ''' Optional companion label; every use above checks it for Nothing before reading its text or
    ''' changing its font.
    ''' </summary>
    Public Property MKBoundLabel As ctl_MKDXLabel Implements IMKEditValueComparer.MKBoundLabel

End Class
