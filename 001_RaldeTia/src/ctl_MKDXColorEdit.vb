' Toolbox-visible subclass of the DevExpress color editor, adding no behaviour.
Imports DevExpress.XtraEditors

<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXColorEdit
    Inherits ColorEdit

    Public Sub New()
    End Sub
End Class
