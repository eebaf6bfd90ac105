''' <summary>
''' Declares a form type that derives from frm_MKBaseform_Edit and has no members in its body.
''' </summary>
Public Class frm_MKGenericLogin
    Inherits frm_MKBaseform_Edit

End Class
