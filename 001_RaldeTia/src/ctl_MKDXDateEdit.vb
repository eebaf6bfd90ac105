' Toolbox-visible subclass of the DevExpress date editor, adding no behaviour.
Imports DevExpress.XtraEditors

<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXDateEdit
    Inherits DateEdit

    Public Sub New()
    End Sub
End Class
