' Toolbox-visible subclass of the DevExpress filter control, adding no behaviour.
Imports DevExpress.XtraEditors


<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXFilterControl
    Inherits FilterControl

    Public Sub New()
        MyBase.New()
    End Sub

End Class
