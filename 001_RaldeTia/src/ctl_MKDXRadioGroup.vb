''' <summary>
''' Suggested font size Tahoma 8
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXRadioGroup
    Inherits DevExpress.XtraEditors.RadioGroup
End Class
