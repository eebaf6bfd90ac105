Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports FenlaRia

''' <summary>
''' Suggested font size Tahoma 9
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXPopupContainerEdit
    Inherits DevExpress.XtraEditors.PopupContainerEdit


End Class
