' Toolbox-visible subclass of GridLookUpEdit that adds no members or behavior.
Imports DevExpress.XtraEditors

<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXGridLookUpEdit
    Inherits GridLookUpEdit
End Class
