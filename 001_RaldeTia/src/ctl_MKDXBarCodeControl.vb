''' <summary>
''' Marks a BarCodeControl subclass as a toolbox item, adding no behavior.
''' </summary>
<System.ComponentModel.ToolboxItem(True)>
Public Class ctl_MKDXBarCodeControl
    Inherits DevExpress.XtraEditors.BarCodeControl

End Class
