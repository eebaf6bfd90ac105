' Toolbox-visible subclass of the DevExpress data navigator, adding no behaviour.
Imports DevExpress.XtraEditors

<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXDataNavigator
    Inherits DataNavigator

    Public Sub New()
    End Sub

End Class
