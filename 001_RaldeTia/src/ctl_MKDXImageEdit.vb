' Toolbox-visible subclass of ImageEdit that adds no members or behavior.
Imports DevExpress.XtraEditors

<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXImageEdit
    Inherits ImageEdit
End Class
