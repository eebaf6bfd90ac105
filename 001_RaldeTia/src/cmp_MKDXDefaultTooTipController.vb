' Exposes DevExpress's DefaultToolTipController unchanged as a toolbox-visible component.
Imports DevExpress.Utils

<System.ComponentModel.ToolboxItem(True)>
Public Class cmp_MKDXDefaultTooTipController
    Inherits DevExpress.Utils.DefaultToolTipController

End Class
