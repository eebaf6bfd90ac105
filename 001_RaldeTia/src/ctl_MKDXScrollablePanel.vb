''' <summary>
''' Toolbox-visible DevExpress XtraScrollableControl subclass that adds no members of its own.
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXScrollablePanel
    Inherits DevExpress.XtraEditors.XtraScrollableControl
End Class
