''' <summary>
''' Declares the public class Frm_FilesMap; its body here holds no fields, methods or events.
''' </summary>
Public Class Frm_FilesMap

End Class
