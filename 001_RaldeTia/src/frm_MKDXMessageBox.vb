''' <summary>
''' Designer-backed form whose constructor only runs InitializeComponent, adding no behavior.
''' </summary>
Public Class frm_MKDXMessageBox

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
