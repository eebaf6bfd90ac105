' Toolbox-visible subclass of the DevExpress control navigator, adding no behaviour.
Imports DevExpress.XtraEditors

<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXControlNavigator
    Inherits ControlNavigator

    Public Sub New()
    End Sub

End Class
