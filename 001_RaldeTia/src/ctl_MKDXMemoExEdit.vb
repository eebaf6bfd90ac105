Imports DevExpress.XtraEditors
Imports System.Data.SqlClient
Imports FenlaRia

''' <summary>
''' Suggested font size Tahoma 9
''' </summary>
<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXMemoExEdit
    Inherits DevExpress.XtraEditors.MemoExEdit

End Class
