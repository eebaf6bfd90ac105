' Toolbox-visible subclass of the DevExpress font editor, adding no behaviour.
Imports DevExpress.XtraEditors

<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXFontEdit
    Inherits FontEdit

    Public Sub New()
    End Sub
End Class
