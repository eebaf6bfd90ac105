Imports System.ComponentModel
Imports DevExpress.XtraEditors

''' <summary>
''' Exposes the DevExpress tile item in the toolbox under this name, unchanged.
''' </summary>
<ToolboxItem(True)> Public Class ctl_MKDXTileItem : Inherits TileItem

End Class
