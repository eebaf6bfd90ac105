''' <summary>
''' Suggested font size Tahoma 8
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXListBox
    Inherits DevExpress.XtraEditors.ListBoxControl

End Class
