''' <summary>
''' Lets the user add an entry with a chosen team: on load it fills a team dropdown from the main
''' form's name list and preselects the first entry. Picking a team copies the id at the same index
''' from the main form's parallel id list into the id editor. Apply runs GC_TM_ValuesValid on the
''' GroupBox_GC_TM_RS controls, then calls GC_TM_Add and closes the dialog. Each picture-box click
''' reads a whole number from its paired text box and passes it to Get_Sound_Slot_Comm and then
''' PlaySound.
''' </summary>
Public Class Frm_GC_TM_Add
    Private Sub Frm_GC_TM_Add_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        ' Clearing first stops a second load from repeating the names; it also leaves the
        ' selection at -1.
        RadDropDownList_GC_TM_TeamName.Items.Clear()

        ' With an empty name list the bound is -1, so the loop adds nothing and the id editor
        ' keeps its designer value.
        For i = 0 To Frm_Main.ListBox_Database_Teams_Names.Items.Count - 1
            RadDropDownList_GC_TM_TeamName.Items.Add(Frm_Main.ListBox_Database_Teams_Names.Items(i))
        Next

        ' Moving the selection from -1 to 0 raises SelectedIndexChanged, so the id editor is
        ' filled from the first team without extra code here.
        If RadDropDownList_GC_TM_TeamName.Items.Count > 0 Then RadDropDownList_GC_TM_TeamName.SelectedIndex = 0
        RadDropDownList_GC_TM_TeamType.SelectedIndex = 0
    End Sub

    Private Sub RadButton_GC_TM_Apply_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadButton_GC_TM_Apply.Click
        ' A refused value leaves the file as it is and the dialog open.
        If Not GC_TM_ValuesValid(GroupBox_GC_TM_RS) Then Exit Sub
        GC_TM_Add()
        ' The dialog closes only after GC_TM_Add returns, so an exception there leaves it open.
        Me.Close()
    End Sub

    Private Sub RadDropDownList_GC_TM_TeamName_SelectedIndexChanged(ByVal sender As Object, ByVal e As Telerik.WinControls.UI.Data.PositionChangedEventArgs) Handles RadDropDownList_GC_TM_TeamName.SelectedIndexChanged
        Dim CurItem As Integer
        Dim CurTeamId As String

        ' Dropdown positions must match Teams_Id positions, since load copies Teams_Names in order
        ' and this index is reused on the id list; if selecting index 2 puts "Blue" in the
        ' dropdown, item 2 of Teams_Id must be that team's id.
        CurItem = RadDropDownList_GC_TM_TeamName.SelectedIndex

        ' -1 means nothing is selected, as right after the clear on load, so the id editor is left
        ' unchanged.
        If CurItem > -1 Then
            CurTeamId = Frm_Main.ListBox_Database_Teams_Id.Items.Item(CurItem)
            ' Assigning the string converts it to the editor's numeric Value, so the id list must
            ' hold numeric text.
            RadSpinEditor_GC_TM_TeamId.Value = CurTeamId
        End If
    End Sub

    Private Sub PictureBox_GC_TM_VP_V1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_GC_TM_VP_V1.Click
        Dim SlotNo As Int32

        ' A slot box that does not hold a whole number plays nothing.
        If Not Integer.TryParse(RadTextBox_GC_TM_VP_V1.Text, SlotNo) Then Exit Sub
        ' Get_Sound_Slot_Comm runs before PlaySound with the same number; every handler below
        ' keeps this order.
        Get_Sound_Slot_Comm(SlotNo)
        PlaySound(SlotNo)
    End Sub

    Private Sub PictureBox_GC_TM_VP_V2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_GC_TM_VP_V2.Click
        Dim SlotNo As Int32

        ' TryParse accepts surrounding spaces and a sign, so " 12 " plays slot 12 and "-3" passes
        ' -3 on, while "12.0" or an empty box plays nothing.
        If Not Integer.TryParse(RadTextBox_GC_TM_VP_V2.Text, SlotNo) Then Exit Sub
        Get_Sound_Slot_Comm(SlotNo)
        PlaySound(SlotNo)
    End Sub

    Private Sub PictureBox_GC_TM_VP_T0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_GC_TM_VP_T0.Click
        Dim SlotNo As Int32

        If Not Integer.TryParse(RadTextBox_GC_TM_VP_T0.Text, SlotNo) Then Exit Sub
        Get_Sound_Slot_Comm(SlotNo)
        PlaySound(SlotNo)
    End Sub

    Private Sub PictureBox_GC_TM_VP_T1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_GC_TM_VP_T1.Click
        Dim SlotNo As Int32

        If Not Integer.TryParse(RadTextBox_GC_TM_VP_T1.Text, SlotNo) Then Exit Sub
        Get_Sound_Slot_Comm(SlotNo)
        PlaySound(SlotNo)
    End Sub

    Private Sub PictureBox_GC_TM_VP_T2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_GC_TM_VP_T2.Click
        Dim SlotNo As Int32

        If Not Integer.TryParse(RadTextBox_GC_TM_VP_T2.Text, SlotNo) Then Exit Sub
        Get_Sound_Slot_Comm(SlotNo)
        PlaySound(SlotNo)
    End Sub

    Private Sub PictureBox_GC_TM_VP_T3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_GC_TM_VP_T3.Click
        Dim SlotNo As Int32

        If Not Integer.TryParse(RadTextBox_GC_TM_VP_T3.Text, SlotNo) Then Exit Sub
        Get_Sound_Slot_Comm(SlotNo)
        PlaySound(SlotNo)
    End Sub

    Private Sub PictureBox_GC_TM_VP_T4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_GC_TM_VP_T4.Click
        Dim SlotNo As Int32

        If Not Integer.TryParse(RadTextBox_GC_TM_VP_T4.Text, SlotNo) Then Exit Sub
        Get_Sound_Slot_Comm(SlotNo)
        PlaySound(SlotNo)
    End Sub

    Private Sub PictureBox_GC_TM_VP_T5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_GC_TM_VP_T5.Click
        Dim SlotNo As Int32

        If Not Integer.TryParse(RadTextBox_GC_TM_VP_T5.Text, SlotNo) Then Exit Sub
        Get_Sound_Slot_Comm(SlotNo)
        PlaySound(SlotNo)
    End Sub

    Private Sub PictureBox_GC_TM_VP_T6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_GC_TM_VP_T6.Click
        Dim SlotNo As Int32

        If Not Integer.TryParse(RadTextBox_GC_TM_VP_T6.Text, SlotNo) Then Exit Sub
        Get_Sound_Slot_Comm(SlotNo)
        PlaySound(SlotNo)
    End Sub

    Private Sub PictureBox_GC_TM_VP_T7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_GC_TM_VP_T7.Click
        Dim SlotNo As Int32

        If Not Integer.TryParse(RadTextBox_GC_TM_VP_T7.Text, SlotNo) Then Exit Sub
        Get_Sound_Slot_Comm(SlotNo)
        PlaySound(SlotNo)
    End Sub

    Private Sub PictureBox_GC_TM_VP_TB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_GC_TM_VP_TB.Click
        Dim SlotNo As Int32

        If Not Integer.TryParse(RadTextBox_GC_TM_VP_TB.Text, SlotNo) Then Exit Sub
        Get_Sound_Slot_Comm(SlotNo)
        PlaySound(SlotNo)
    End Sub

    Private Sub PictureBox_GC_TM_VK_T0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_GC_TM_VK_T0.Click
        Dim SlotNo As Int32

        ' The VK and VM boxes follow the same parse-then-play steps as the VP boxes above.
        If Not Integer.TryParse(RadTextBox_GC_TM_VK_T0.Text, SlotNo) Then Exit Sub
        Get_Sound_Slot_Comm(SlotNo)
        PlaySound(SlotNo)
    End Sub

    Private Sub PictureBox_GC_TM_VM_T0_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_GC_TM_VM_T0.Click
        Dim SlotNo As Int32

        ' Only the source text box differs between these handlers, so a change to the parse or
        ' play steps has to be made in each one.
        If Not Integer.TryParse(RadTextBox_GC_TM_VM_T0.Text, SlotNo) Then Exit Sub
        Get_Sound_Slot_Comm(SlotNo)
        PlaySound(SlotNo)
    End Sub
End Class
