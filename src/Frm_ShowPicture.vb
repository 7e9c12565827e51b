''' <summary>
''' Shows the picture that the caller puts into PictureBox1 before ShowDialog.
''' </summary>
Public Class Frm_ShowPicture

End Class
