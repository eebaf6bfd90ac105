''' <summary>
''' Toolbox-visible DevExpress RangeControl subclass that adds no members of its own.
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXRangeControl
    Inherits DevExpress.XtraEditors.RangeControl
End Class
