''' <summary>
''' Declares what a control must expose so its edit value can be compared with a stored value, with
''' an event, a read-only difference flag and an on/off switch.
''' </summary>
Public Interface IMKEditValueComparer

    '============================================
    '::-> Events
    '============================================
    Event E_MKEditValue_Compare(ByRef sender As IMKEditValueComparer, ByVal e As EventArgs)

    '============================================
    '::-> Properties
    '============================================
    ReadOnly Property MKEditValue_Different As Boolean
    Property MKEditValue_Compare As Object
    Property MKEnable_EditValue_Compare As Boolean
    Property MKBoundLabel As ctl_MKDXLabel
    Property SuperTip As DevExpress.Utils.SuperToolTip

End Interface
