' Exposes the DevExpress tab control in the toolbox under this name, adding nothing.
Imports System.ComponentModel
Imports DevExpress.XtraTab

<ToolboxItem(True)> Public Class ctl_MKDXTabControl
    Inherits XtraTabControl

End Class
