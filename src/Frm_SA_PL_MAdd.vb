''' <summary>
''' Declares the class with an empty body, adding no members, handlers or state.
''' </summary>
Public Class Frm_SA_PL_MAdd

End Class
