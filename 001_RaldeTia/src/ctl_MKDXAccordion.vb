''' <summary>
''' Subclasses DevExpress AccordionControl without adding members or behavior.
''' </summary>
Public Class ctl_MKDXAccordion
    Inherits DevExpress.XtraBars.Navigation.AccordionControl

End Class
