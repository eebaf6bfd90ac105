''' <summary>
''' Toolbox-visible DevExpress PictureEdit subclass that adds no members of its own.
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXPictureEdit
    Inherits DevExpress.XtraEditors.PictureEdit
End Class
