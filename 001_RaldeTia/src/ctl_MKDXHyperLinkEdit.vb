' Toolbox-visible subclass of HyperLinkEdit that adds no members or behavior.
Imports DevExpress.XtraEditors

<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXHyperLinkEdit
    Inherits HyperLinkEdit

End Class
