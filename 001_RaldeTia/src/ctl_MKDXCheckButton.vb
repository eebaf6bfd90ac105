' Toolbox-visible subclass of the DevExpress check button, adding no behaviour.
Imports DevExpress.XtraEditors

<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXCheckButton
    Inherits CheckButton

    Public Sub New()
    End Sub
End Class
