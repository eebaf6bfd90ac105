''' <summary>
''' Suggested font size Tahoma 8
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXProgressBarControl
    Inherits DevExpress.XtraEditors.ProgressBarControl
End Class
