Imports System.ComponentModel
Imports DevExpress.XtraEditors

''' <summary>
''' Exposes the DevExpress search lookup editor in the toolbox under this name, unchanged.
''' </summary>
<ToolboxItem(True)> Public Class ctl_SearchLookUpEdit : Inherits SearchLookUpEdit

End Class
