' Subclasses DevExpress DocumentManager unchanged so it shows in the designer toolbox.
Imports DevExpress.XtraBars.Docking2010
<System.ComponentModel.ToolboxItem(True)>
Public Class cmp_MKDXDocumentManager
    Inherits DevExpress.XtraBars.Docking2010.DocumentManager

End Class
