Imports System.ComponentModel
Imports DevExpress.XtraEditors

''' <summary>
''' Exposes the DevExpress zoom track bar in the toolbox under this name, unchanged.
''' </summary>
<ToolboxItem(True)> Public Class ctl_MKDXZoomTrackBar : Inherits ZoomTrackBarControl


End Class
