' Marks a ButtonEdit subclass as a toolbox item, adding no behavior.
Imports System
Imports System.ComponentModel


<System.ComponentModel.ToolboxItem(True)>
Public Class ctl_MKDXButtonEdit
    Inherits DevExpress.XtraEditors.ButtonEdit


End Class
