''' <summary>
''' Toolbox-visible DevExpress PanelControl subclass that adds no members of its own.
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXPanel
    Inherits DevExpress.XtraEditors.PanelControl
End Class
