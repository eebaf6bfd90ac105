' Toolbox-visible subclass of DevExpress HScrollBar that adds no members or behavior.
Imports DevExpress.XtraEditors

<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXHScrollBar
    Inherits HScrollBar
End Class
