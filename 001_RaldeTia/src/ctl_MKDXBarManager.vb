''' <summary>
''' Marks a BarManager subclass as a toolbox item, adding no behavior.
''' </summary>
<System.ComponentModel.ToolboxItem(True)>
Public Class ctl_MKDXBarManager
    Inherits DevExpress.XtraBars.BarManager

End Class
