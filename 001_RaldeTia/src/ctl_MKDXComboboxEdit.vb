' Toolbox-visible subclass of the DevExpress combo box editor, adding no behaviour.
Imports DevExpress.XtraEditors

<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXComboboxEdit
    Inherits ComboBoxEdit

    Public Sub New()
    End Sub
End Class
