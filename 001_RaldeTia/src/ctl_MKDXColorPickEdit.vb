' Toolbox-visible subclass of the DevExpress color pick editor, adding no behaviour.
Imports DevExpress.XtraEditors

<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXColorPickEdit
    Inherits ColorPickEdit

    Public Sub New()
    End Sub
End Class
