' Toolbox-visible subclass of the DevExpress calculator editor, adding no behaviour.
Imports DevExpress.XtraEditors

<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXCalcEdit
    Inherits CalcEdit

    Public Sub New()
    End Sub
End Class
