''' <summary>
''' Toolbox-visible DevExpress RichEditControl subclass that adds no members of its own.
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXRichEdit
    Inherits DevExpress.XtraRichEdit.RichEditControl
End Class
