' A DevExpress text edit that can compare its EditValue with a stored reference value and show
' that value in a tooltip. Setting the reference value, switching comparison on or off, or any
' change to EditValue raises E_MKEditValue_Compare. Each read of MKEditValue_Different rebuilds
' the tooltip and returns whether the values differ. The SuperTip setter remembers the last
' tooltip assigned from outside, and switching comparison on or off puts that remembered tooltip
' back.
Imports System.ComponentModel
Imports FenlaRia

<ToolboxItem(True)> Public Class ctl_MKDXTextEdit : Inherits DevExpress.XtraEditors.TextEdit : Implements IMKEditValueComparer

    Public Event E_MKEditValue_Compare As IMKEditValueComparer.E_MKEditValue_CompareEventHandler Implements IMKEditValueComparer.E_MKEditValue_Compare
    Public Overrides Property SuperTip As DevExpress.Utils.SuperToolTip Implements IMKEditValueComparer.SuperTip
        Get
            Return MyBase.SuperTip
        End Get
        Set(value As DevExpress.Utils.SuperToolTip)
            MyBase.SuperTip = value
            ' _sem_SuperTip is True only while MKEditValue_Different installs its generated tip,
            ' so that tip never overwrites the remembered original.
            If Not _sem_SuperTip Then
                _Original_Supertip = value
            End If
        End Set
    End Property

    Private _Original_Supertip As DevExpress.Utils.SuperToolTip
    Private _sem_SuperTip As Boolean = False
#Region "Compare"
    Private _MKEditValue_Compare As Object
    Property MKEditValue_Compare() As Object Implements IMKEditValueComparer.MKEditValue_Compare
        Get
            Return _MKEditValue_Compare
        End Get
        Set(value As Object)
            _MKEditValue_Compare = value
            Check_Compare()
        End Set
    End Property

    Private _MKEnable_EditValue_Compare As Boolean = False
    <System.ComponentModel.Category("Appearance"), System.ComponentModel.DefaultValue(GetType(System.Boolean), "False"), System.ComponentModel.Description("Enable EditValue comparing behaviour")> _
    Property MKEnable_EditValue_Compare() As Boolean Implements IMKEditValueComparer.MKEnable_EditValue_Compare
        Get
            Return _MKEnable_EditValue_Compare
        End Get
        Set(value As Boolean)
            ' Puts back the tooltip assigned from outside, removing any tooltip built by an
            ' earlier comparison.
            SuperTip = _Original_Supertip
            _MKEnable_EditValue_Compare = value
            Check_Compare()
        End Set
    End Property

    ''' <summary>
    ''' This getter has side effects: each read builds a tooltip whose title is the bound label's
    ''' text without colons and whose content is the reference value in SQL format. It installs that
    ''' tooltip only when comparison is enabled and the control is not in design mode.
    ''' </summary>
    Public ReadOnly Property MKEditValue_Different As Boolean Implements IMKEditValueComparer.MKEditValue_Different

        Get
            Dim SP As New DevExpress.Utils.SuperToolTip
            Dim Args As New DevExpress.Utils.SuperToolTipSetupArgs
            If Not MKBoundLabel Is Nothing Then Args.Title.Text = MKBoundLabel.Text.Replace(":", "").Trim
            Args.Contents.Text = "Original value: " & cls_MKTypeConverter.getSQLFormat(Me.MKEditValue_Compare)
            SP.Setup(Args)
            _sem_SuperTip = True
            If Not DesignMode Then
                If MKEnable_EditValue_Compare Then
                    SuperTip = SP
                End If
            End If
            _sem_SuperTip = False
            ' When comparison is disabled this returns False without comparing the values.
            Return MKEnable_EditValue_Compare AndAlso Values_Differ(EditValue, MKEditValue_Compare)
        End Get
    End Property

    Private Shared Function Values_Differ(Value1 As Object, Value2 As Object) As Boolean
        Try
            ' This is a late-bound VB comparison, so Nothing and "" count as equal. Comparing
            ' "abc" with 5 throws InvalidCastException, and the fallback below then reports them
            ' as different.
            Return CBool(Value1 <> Value2)
        Catch ex As InvalidCastException
            Return Not Object.Equals(Value1, Value2)
        End Try
    End Function

    Private Sub Check_Compare()
        RaiseEvent E_MKEditValue_Compare(Me, New EventArgs)
    End Sub

    Private Sub Handle_EditValueChanged(sender As Object, e As EventArgs) Handles MyBase.EditValueChanged
        Check_Compare()
    End Sub

    Private _MKBoundLabel As ctl_MKDXLabel
    Property MKBoundLabel As ctl_MKDXLabel Implements IMKEditValueComparer.MKBoundLabel
        Get
            Return _MKBoundLabel
        End Get
        Set(value As ctl_MKDXLabel)
            _MKBoundLabel = value
        End Set
    End Property

#End Region
End Class
