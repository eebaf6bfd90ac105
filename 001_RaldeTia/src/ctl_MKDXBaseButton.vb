''' <summary>
''' Marks a BaseButton subclass as a toolbox item, adding no behavior.
''' </summary>
<System.ComponentModel.ToolboxItem(True)>
Public Class ctl_MKDXBaseButton
    Inherits DevExpress.XtraEditors.BaseButton
End Class
