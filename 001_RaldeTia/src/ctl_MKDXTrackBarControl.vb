Imports System.ComponentModel
Imports DevExpress.XtraEditors

''' <summary>
''' Exposes the DevExpress track bar in the toolbox under this name, unchanged.
''' </summary>
<ToolboxItem(True)> Public Class ctl_MKDXTrackBarControl : Inherits TrackBarControl

End Class
