''' <summary>
''' Suggested font size Tahoma 9
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXPivotGrid
    Inherits DevExpress.XtraPivotGrid.PivotGridControl
End Class
