''' <summary>
''' Asks before the main form closes. Frm_Main reads My.Settings.Form_Close after the dialog: 1 closes
''' the program, 0 keeps it open.
''' </summary>
Public Class Frm_Close

    Private Sub RadButton_Close_Yes_Click(sender As Object, e As EventArgs) Handles RadButton_Close_Yes.Click
        My.Settings.Form_Close = 1
        Me.Close()
    End Sub

    Private Sub RadButton_Close_No_Click(sender As Object, e As EventArgs) Handles RadButton_Close_No.Click
        Me.Close()
    End Sub

End Class
