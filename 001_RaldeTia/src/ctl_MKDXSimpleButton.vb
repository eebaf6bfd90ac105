''' <summary>
''' Suggested font size Tahoma 8
''' </summary>
<System.ComponentModel.ToolboxItem(True)>
Public Class ctl_MKDXSimpleButton
    Inherits DevExpress.XtraEditors.SimpleButton
End Class
