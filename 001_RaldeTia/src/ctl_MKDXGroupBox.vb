' Toolbox-visible subclass of GroupControl that adds no members or behavior.
Imports DevExpress.XtraEditors

<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXGroupBox
    Inherits GroupControl
End Class
