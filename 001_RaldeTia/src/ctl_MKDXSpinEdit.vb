' Spin editor that compares its current value with a stored reference value and reports whether
' they differ. Any change to the edit value, the reference value or the enable flag raises
' E_MKEditValue_Compare. Reading MKEditValue_Different answers that question and also installs a
' tooltip showing the original value. The tooltip set from outside is kept aside so it can be
' restored.
Imports System.ComponentModel
Imports FenlaRia
Imports DevExpress.Utils
Imports DevExpress.XtraEditors

<ToolboxItem(True)> Public Class ctl_MKDXSpinEdit
	Inherits SpinEdit
	Implements IMKEditValueComparer

#Region "Variables"

	''' <summary>
	''' Tooltip last assigned from outside the comparison logic; it is put back whenever the compare
	''' flag is set.
	''' </summary>
	Private _Original_Supertip As SuperToolTip
	''' <summary>
	''' True only while MKEditValue_Different assigns its generated tooltip, so that assignment does
	''' not overwrite _Original_Supertip.
	''' </summary>
	Private _sem_SuperTip As Boolean = False
	Private _MKEditValue_Compare As Object
	Private _MKEnable_EditValue_Compare As Boolean = False
	Private _MKBoundLabel As ctl_MKDXLabel

#End Region 'Variables

#Region "Properties"

	Public Overrides Property SuperTip As SuperToolTip Implements IMKEditValueComparer.SuperTip
		Get
			Return MyBase.SuperTip
		End Get
		Set(value As SuperToolTip)
			MyBase.SuperTip = value

			If Not _sem_SuperTip Then _Original_Supertip = value
		End Set
	End Property

	Property MKEditValue_Compare As Object Implements IMKEditValueComparer.MKEditValue_Compare
		Get
			Return _MKEditValue_Compare
		End Get
		Set(value As Object)
			_MKEditValue_Compare = value

			Check_Compare()
		End Set
	End Property

	<System.ComponentModel.Category("Appearance"), DefaultValue(GetType(Boolean), "False")> _
	<Description("Enable EditValue comparing behaviour")>
	Property MKEnable_EditValue_Compare As Boolean Implements IMKEditValueComparer.MKEnable_EditValue_Compare
		Get
			Return _MKEnable_EditValue_Compare
		End Get
		Set(value As Boolean)
			' Restores the outside tooltip first, so switching comparing off removes the generated
			' "Original value" tooltip.
			Me.SuperTip = _Original_Supertip

			_MKEnable_EditValue_Compare = value

			Check_Compare()
		End Set
	End Property
	ReadOnly Property MKEditValue_Different As Boolean Implements IMKEditValueComparer.MKEditValue_Different
		Get
			' Each read of this getter rebuilds the tooltip, titled with the bound label's text
			' without colons, and installs it at run time when comparing is enabled.
			Dim _new_SuperTip As New SuperToolTip
			Dim superTipArgs As New SuperToolTipSetupArgs


			If Not Me.MKBoundLabel Is Nothing Then
				superTipArgs.Title.Text = Me.MKBoundLabel.Text.Replace(":", "").Trim
			End If

			superTipArgs.Contents.Text = "Original value: " & cls_MKTypeConverter.getSQLFormat(MKEditValue_Compare)
			_new_SuperTip.Setup(superTipArgs)

			_sem_SuperTip = True
			If Not Me.DesignMode AndAlso Me.MKEnable_EditValue_Compare Then Me.SuperTip = _new_SuperTip
			_sem_SuperTip = False

			' Emptiness is judged by cls_MKTypeConverter.IsNullNothingOrEmpty: exactly one side
			' empty counts as different and both empty as equal. For example, EditValue 3 with no
			' reference value gives True.
			If Not MKEnable_EditValue_Compare Then	'Check compare property

				Return False

			ElseIf cls_MKTypeConverter.IsNullNothingOrEmpty(EditValue) AndAlso Not cls_MKTypeConverter.IsNullNothingOrEmpty(MKEditValue_Compare) Then

				Return True

			ElseIf Not cls_MKTypeConverter.IsNullNothingOrEmpty(EditValue) AndAlso cls_MKTypeConverter.IsNullNothingOrEmpty(MKEditValue_Compare) Then

				Return True

			ElseIf cls_MKTypeConverter.IsNullNothingOrEmpty(EditValue) AndAlso cls_MKTypeConverter.IsNullNothingOrEmpty(MKEditValue_Compare) Then

				Return False

			Else
				' Both sides are converted to Decimal before comparing, so a reference stored as
				' Integer 5 equals an EditValue of 5D.
				Return Not Object.Equals(CType(EditValue, Decimal), CType(MKEditValue_Compare, Decimal))
			End If
		End Get
	End Property

#End Region 'Properties

#Region "Events"

	Public Event E_MKEditValue_Compare(ByRef sender As IMKEditValueComparer, ByVal e As EventArgs) Implements IMKEditValueComparer.E_MKEditValue_Compare

#End Region 'Events

#Region "Private Functions"

	''' <summary>
	''' Single point that notifies listeners, called after each change that can alter
	''' MKEditValue_Different.
	''' </summary>
	Private Sub Check_Compare()
		RaiseEvent E_MKEditValue_Compare(Me, New EventArgs)

	End Sub

	Private Sub Handle_EditValueChanged(sender As Object, e As EventArgs) Handles MyBase.EditValueChanged

		Check_Compare()
	End Sub

#End Region 'Private Functions


	Property MKBoundLabel As ctl_MKDXLabel Implements IMKEditValueComparer.MKBoundLabel
		Get
			Return _MKBoundLabel
		End Get
		Set(value As ctl_MKDXLabel)
			_MKBoundLabel = value
		End Set
	End Property
End Class
