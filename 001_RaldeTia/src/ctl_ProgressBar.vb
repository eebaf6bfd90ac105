Imports System.ComponentModel
Imports DevExpress.XtraEditors

''' <summary>
''' Exposes the DevExpress progress bar in the toolbox under this name, unchanged.
''' </summary>
<ToolboxItem(True)> Public Class ctl_ProgressBar : Inherits ProgressBarControl

End Class
