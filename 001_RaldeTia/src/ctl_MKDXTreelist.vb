Imports System.ComponentModel
Imports DevExpress.XtraTreeList

''' <summary>
''' Exposes the DevExpress tree list in the toolbox under this name, unchanged.
''' </summary>
<ToolboxItem(True)> Public Class ctl_MKDXTreelist
    Inherits TreeList


End Class
