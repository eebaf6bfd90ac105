' Toolbox-visible subclass of the DevExpress checked combo box, adding no behaviour.
Imports DevExpress.XtraEditors

<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXCheckedComboBoxEdit
    Inherits CheckedComboBoxEdit

    Public Sub New()
    End Sub
End Class
