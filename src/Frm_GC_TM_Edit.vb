''' <summary>
''' Lets the user preview sound slots and then apply a set of values. Each picture box handler reads
''' the slot number typed in its paired text box. If that number parses, the handler passes it first
''' to Sound.Get_Sound_Slot_Comm and then to Common.PlaySound. The Apply button checks the values
''' through Edit.GC_TM_ValuesValid, writes them with Edit.GC_TM_Apply while My.Settings.Loading is
''' raised, and then closes the form.
''' </summary>
Public Class Frm_GC_TM_Edit

    Private Sub PictureBox_GC_TM_VP_V1_Click(sender As Object, e As EventArgs) Handles PictureBox_GC_TM_VP_V1.Click
        ' A slot text that is empty or not a whole number plays nothing.
        Dim Slot_File As Integer
        ' Integer.TryParse with default styles accepts surrounding spaces and a sign, so " 12 "
        ' plays slot 12 and "-3" is passed on as -3, while "12.0" or "1,200" fail and end the
        ' handler.
        If Not Integer.TryParse(RadTextBox_GC_TM_VP_V1.Text, Slot_File) Then Exit Sub
        ' Sound.Get_Sound_Slot_Comm runs on every click before playback, with the same slot number
        ' that PlaySound then receives.
        Sound.Get_Sound_Slot_Comm(Slot_File)
        Call Common.PlaySound(Slot_File)
    End Sub
    ''' <summary>
    ''' The Handles clause ties each handler to one picture box, and its body reads the text box
    ''' with the same suffix, so renaming one control without the other makes the click play the
    ''' wrong slot.
    ''' </summary>
    Private Sub PictureBox_GC_TM_VP_V2_Click(sender As Object, e As EventArgs) Handles PictureBox_GC_TM_VP_V2.Click
        Dim Slot_File As Integer
        If Not Integer.TryParse(RadTextBox_GC_TM_VP_V2.Text, Slot_File) Then Exit Sub
        Sound.Get_Sound_Slot_Comm(Slot_File)
        Call Common.PlaySound(Slot_File)
    End Sub
    Private Sub PictureBox_GC_TM_VP_T0_Click(sender As Object, e As EventArgs) Handles PictureBox_GC_TM_VP_T0.Click
        Dim Slot_File As Integer
        If Not Integer.TryParse(RadTextBox_GC_TM_VP_T0.Text, Slot_File) Then Exit Sub
        Sound.Get_Sound_Slot_Comm(Slot_File)
        Call Common.PlaySound(Slot_File)
    End Sub
    Private Sub PictureBox_GC_TM_VP_T1_Click(sender As Object, e As EventArgs) Handles PictureBox_GC_TM_VP_T1.Click
        Dim Slot_File As Integer
        If Not Integer.TryParse(RadTextBox_GC_TM_VP_T1.Text, Slot_File) Then Exit Sub
        Sound.Get_Sound_Slot_Comm(Slot_File)
        Call Common.PlaySound(Slot_File)
    End Sub
    Private Sub PictureBox_GC_TM_VP_T2_Click(sender As Object, e As EventArgs) Handles PictureBox_GC_TM_VP_T2.Click
        Dim Slot_File As Integer
        If Not Integer.TryParse(RadTextBox_GC_TM_VP_T2.Text, Slot_File) Then Exit Sub
        Sound.Get_Sound_Slot_Comm(Slot_File)
        Call Common.PlaySound(Slot_File)
    End Sub
    Private Sub PictureBox_GC_TM_VP_T3_Click(sender As Object, e As EventArgs) Handles PictureBox_GC_TM_VP_T3.Click
        Dim Slot_File As Integer
        If Not Integer.TryParse(RadTextBox_GC_TM_VP_T3.Text, Slot_File) Then Exit Sub
        Sound.Get_Sound_Slot_Comm(Slot_File)
        Call Common.PlaySound(Slot_File)
    End Sub
    Private Sub PictureBox_GC_TM_VP_T4_Click(sender As Object, e As EventArgs) Handles PictureBox_GC_TM_VP_T4.Click
        Dim Slot_File As Integer
        If Not Integer.TryParse(RadTextBox_GC_TM_VP_T4.Text, Slot_File) Then Exit Sub
        Sound.Get_Sound_Slot_Comm(Slot_File)
        Call Common.PlaySound(Slot_File)
    End Sub
    Private Sub PictureBox_GC_TM_VP_T5_Click(sender As Object, e As EventArgs) Handles PictureBox_GC_TM_VP_T5.Click
        Dim Slot_File As Integer
        If Not Integer.TryParse(RadTextBox_GC_TM_VP_T5.Text, Slot_File) Then Exit Sub
        Sound.Get_Sound_Slot_Comm(Slot_File)
        Call Common.PlaySound(Slot_File)
    End Sub
    Private Sub PictureBox_GC_TM_VP_T6_Click(sender As Object, e As EventArgs) Handles PictureBox_GC_TM_VP_T6.Click
        Dim Slot_File As Integer
        If Not Integer.TryParse(RadTextBox_GC_TM_VP_T6.Text, Slot_File) Then Exit Sub
        Sound.Get_Sound_Slot_Comm(Slot_File)
        Call Common.PlaySound(Slot_File)
    End Sub
    Private Sub PictureBox_GC_TM_VP_T7_Click(sender As Object, e As EventArgs) Handles PictureBox_GC_TM_VP_T7.Click
        Dim Slot_File As Integer
        If Not Integer.TryParse(RadTextBox_GC_TM_VP_T7.Text, Slot_File) Then Exit Sub
        Sound.Get_Sound_Slot_Comm(Slot_File)
        Call Common.PlaySound(Slot_File)
    End Sub
    Private Sub PictureBox_GC_TM_VP_TB_Click(sender As Object, e As EventArgs) Handles PictureBox_GC_TM_VP_TB.Click
        Dim Slot_File As Integer
        If Not Integer.TryParse(RadTextBox_GC_TM_VP_TB.Text, Slot_File) Then Exit Sub
        Sound.Get_Sound_Slot_Comm(Slot_File)
        Call Common.PlaySound(Slot_File)
    End Sub
    ''' <summary>
    ''' The VK and VM handlers repeat the same parse-then-play steps as the VP ones, so an empty or
    ''' non-numeric box here is silent too.
    ''' </summary>
    Private Sub PictureBox_GC_TM_VK_T0_Click(sender As Object, e As EventArgs) Handles PictureBox_GC_TM_VK_T0.Click
        Dim Slot_File As Integer
        If Not Integer.TryParse(RadTextBox_GC_TM_VK_T0.Text, Slot_File) Then Exit Sub
        Sound.Get_Sound_Slot_Comm(Slot_File)
        Call Common.PlaySound(Slot_File)
    End Sub
    Private Sub PictureBox_GC_TM_VM_T0_Click(sender As Object, e As EventArgs) Handles PictureBox_GC_TM_VM_T0.Click
        Dim Slot_File As Integer
        If Not Integer.TryParse(RadTextBox_GC_TM_VM_T0.Text, Slot_File) Then Exit Sub
        Sound.Get_Sound_Slot_Comm(Slot_File)
        Call Common.PlaySound(Slot_File)
    End Sub

    Private Sub RadButton_GC_TM_Apply_Click(sender As Object, e As EventArgs) Handles RadButton_GC_TM_Apply.Click
        ' A refused value leaves the file as it is and the dialog open.
        If Not Edit.GC_TM_ValuesValid(GroupBox_GC_TM_RS) Then Exit Sub
        ' The flag is raised before applying and lowered only after Close returns, so code run by
        ' GC_TM_Apply and by the form's closing events sees Loading as True.
        My.Settings.Loading = True
        Call Edit.GC_TM_Apply()
        ' The handler keeps running after Close, which is why the flag can still be cleared on the
        ' next line.
        Me.Close()
        My.Settings.Loading = False
    End Sub

End Class
