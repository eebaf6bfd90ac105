' Toolbox-visible subclass of the DevExpress drop-down button, adding no behaviour.
Imports DevExpress.XtraEditors

<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXDropDownButton
    Inherits DropDownButton

    Public Sub New()
    End Sub
End Class
