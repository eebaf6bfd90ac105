''' <summary>
''' Toolbox-visible DevExpress RangeTrackBarControl subclass that adds no members of its own.
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXRangeTrackBarControl
    Inherits DevExpress.XtraEditors.RangeTrackBarControl
End Class
