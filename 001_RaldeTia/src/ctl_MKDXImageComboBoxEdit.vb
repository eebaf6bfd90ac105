' Toolbox-visible subclass of ImageComboBoxEdit that adds no members or behavior.
Imports DevExpress.XtraEditors

<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXImageComboBoxEdit
    Inherits ImageComboBoxEdit
End Class
