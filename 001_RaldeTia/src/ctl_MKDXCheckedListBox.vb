' Toolbox-visible subclass of the DevExpress checked list box, adding no behaviour.
Imports DevExpress.XtraEditors

<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXCheckedListBox
    Inherits CheckedListBoxControl

    Public Sub New()
    End Sub

End Class
