' Toolbox-visible subclass of the DevExpress gauge control; its constructor runs only the base
' setup and adds no gauges or behaviour of its own.
Imports DevExpress.XtraGauges.Win
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.XtraGauges.Core.Drawing
Imports DevExpress.XtraGauges.Base
Imports DevExpress.XtraGauges.Win.Gauges.Digital

<System.ComponentModel.ToolboxItem(True)> _
Public Class ctl_MKDXGaugeControl
    Inherits GaugeControl

    Public Sub New()

        MyBase.New()


    End Sub

End Class
