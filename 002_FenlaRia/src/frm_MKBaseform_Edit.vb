''' <summary>
''' Declares a form class whose body here defines no members or handlers.
''' </summary>
Public Class frm_MKBaseform_Edit


End Class
