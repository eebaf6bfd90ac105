''' <summary>
''' Suggested font size Tahoma 8
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXMarqueeProgressBar
    Inherits DevExpress.XtraEditors.MarqueeProgressBarControl
End Class
