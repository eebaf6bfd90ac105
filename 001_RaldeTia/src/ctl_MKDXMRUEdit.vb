''' <summary>
''' Suggested font size Tahoma 9
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXMRUEdit
    Inherits DevExpress.XtraEditors.MRUEdit
End Class
