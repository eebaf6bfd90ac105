' Toolbox-visible subclass of ImageListBoxControl that adds no members or behavior.
Imports DevExpress.XtraEditors

<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXImageListBox
    Inherits ImageListBoxControl
End Class
