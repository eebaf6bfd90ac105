' Toolbox-visible subclass of the DevExpress filter editor control, calling only its base
' constructor.
Imports DevExpress.XtraFilterEditor
Imports DevExpress.XtraEditors
Imports System.ComponentModel

<ToolboxItem(True)> _
Public Class ctl_MKDXFilterEditor
    Inherits FilterEditorControl

    Public Sub New()
        MyBase.New()
    End Sub

End Class
