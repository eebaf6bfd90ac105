' Lookup editor that compares its current value with a stored original and reports the result to a
' bound label. Changing EditValue, MKEditValue_Compare or MKEnable_EditValue_Compare raises
' E_MKEditValue_Compare. A listener then reads MKEditValue_Different, which computes the answer
' and also installs a tooltip showing the original value. The _sem_SuperTip flag stops that
' generated tooltip from replacing the outside one kept in _Original_Supertip. Separately, each
' value change moves a BindingSource data source to the matching row.
Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports FenlaRia

''' <summary>
''' Suggested font size Tahoma 9
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXLookupEdit
    Inherits DevExpress.XtraEditors.LookUpEdit
    Implements IMKEditValueComparer

    Public Event E_MKEditValue_Compare As IMKEditValueComparer.E_MKEditValue_CompareEventHandler Implements IMKEditValueComparer.E_MKEditValue_Compare

    Private _Original_Supertip As DevExpress.Utils.SuperToolTip
    ''' <summary>
    ''' True only while MKEditValue_Different assigns its generated tooltip, so the SuperTip setter
    ''' can tell that assignment apart from an outside one.
    ''' </summary>
    Private _sem_SuperTip As Boolean = False
    Public Overrides Property SuperTip As DevExpress.Utils.SuperToolTip Implements IMKEditValueComparer.SuperTip
        Get
            Return MyBase.SuperTip
        End Get
        Set(value As DevExpress.Utils.SuperToolTip)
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
    ''' <summary>
    ''' Turn this option to true to activate EditValue comparing behaviour
    ''' </summary>
    <System.ComponentModel.Category("Appearance")> _
    <System.ComponentModel.DefaultValue(GetType(Boolean), "False")> _
    <System.ComponentModel.Description("Enable EditValue comparing behaviour")> _
    Public Property MKEnable_EditValue_Compare As Boolean Implements IMKEditValueComparer.MKEnable_EditValue_Compare
        Get
            Return _MKEnable_EditValue_Compare
        End Get
        Set(value As Boolean)
            ' Restores the outside tooltip before the flag changes, so turning comparison off
            ' drops the generated one; the event raised next lets a listener rebuild it.
            SuperTip = _Original_Supertip
            _MKEnable_EditValue_Compare = value
            Check_Compare()
        End Set
    End Property

    Public ReadOnly Property MKEditValue_Different As Boolean Implements IMKEditValueComparer.MKEditValue_Different
        Get

            Dim supertip As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
            Dim supertip_setupArgs As DevExpress.Utils.SuperToolTipSetupArgs = New DevExpress.Utils.SuperToolTipSetupArgs
            If Not MKBoundLabel Is Nothing Then
                supertip_setupArgs.Title.Text = MKBoundLabel.Text.Replace(":", "").Trim()
            End If
            ' A null original is shown as the editor's NullText; IIf evaluates both branches, so
            ' getSQLFormat runs on both values each time.
            supertip_setupArgs.Contents.Text = "Original value: " & IIf(cls_MKTypeConverter.isNULL(MKEditValue_Compare), cls_MKTypeConverter.getSQLFormat(Me.Properties.NullText), cls_MKTypeConverter.getSQLFormat(MKEditValue_Compare))
            supertip.Setup(supertip_setupArgs)

            _sem_SuperTip = True
            If Not Me.DesignMode AndAlso MKEnable_EditValue_Compare Then
                Me.SuperTip = supertip
            End If
            _sem_SuperTip = False

            ' Object.Equals treats two Nothing values as equal and compares boxed values by their
            ' type, so Integer 5 and Long 5 count as different; with comparison disabled the
            ' result is always False.
            Return MKEnable_EditValue_Compare AndAlso Not Object.Equals(EditValue, MKEditValue_Compare)

        End Get
    End Property

    Private Sub Check_Compare()

        RaiseEvent E_MKEditValue_Compare(Me, New EventArgs)

    End Sub

    Private Sub Handle_EditValueChanged(sender As Object, e As EventArgs) Handles MyBase.EditValueChanged

        Check_Compare()

    End Sub

    Private _MKBoundLabel As ctl_MKDXLabel
    Public Property MKBoundLabel As ctl_MKDXLabel Implements IMKEditValueComparer.MKBoundLabel
        Get
            Return _MKBoundLabel
        End Get
        Set(value As ctl_MKDXLabel)
            _MKBoundLabel = value
        End Set
    End Property

    Private Sub UpdateBindingSourcePosition()
        ' Finds the row whose ValueMember field equals the current EditValue; only a BindingSource
        ' data source is moved to that row, and any other data source is left alone.
        Dim newIndex As Int32 = Me.SelectedIndex.Value
        If TypeOf Me.Properties.DataSource Is System.Windows.Forms.BindingSource Then
            CType(Me.Properties.DataSource, System.Windows.Forms.BindingSource).Position = newIndex
        End If
    End Sub

    Public ReadOnly Property SelectedIndex() As Int32?
        Get
            Return Me.Properties.GetDataSourceRowIndex(Me.Properties.ValueMember, Me.EditValue)
        End Get
    End Property

    Private Sub ctl_MKDXLookupEdit_EditValueChanged(sender As Object, e As EventArgs) Handles MyBase.EditValueChanged
        UpdateBindingSourcePosition()
    End Sub

    Public Overrides Property EditValue As Object
        Get
            Return MyBase.EditValue
        End Get
        Set(value As Object)
            MyBase.EditValue = value
            ' Repositions on assignment from code as well as through the EditValueChanged handler,
            ' so the BindingSource follows both paths.
            UpdateBindingSourcePosition()
        End Set
    End Property

End Class
