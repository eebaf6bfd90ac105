''' <summary>
''' Toolbox-visible DevExpress PopupMenu subclass that adds no members of its own.
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class cmp_MKDXPopupMenu
    Inherits DevExpress.XtraBars.PopupMenu
End Class
