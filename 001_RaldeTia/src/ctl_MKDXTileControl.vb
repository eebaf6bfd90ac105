Imports System.ComponentModel
Imports DevExpress.XtraEditors

''' <summary>
''' Exposes the DevExpress tile control in the toolbox under this name, unchanged.
''' </summary>
<ToolboxItem(True)> Public Class ctl_MKDXTileControl : Inherits TileControl


End Class
