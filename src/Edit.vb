' Reads, edits, appends and removes fixed-size team records in an unpacked game-commentary teams
' table on disk, and keeps the main form's team grid in step with the file; GC_TM_Save then packs
' the table into a container. The table starts with a UInt32 record count, followed by 60-byte
' records: a UInt16 id, a UInt16 type (0 for National, 1 for Club) and thirteen UInt32 values. The
' ShowDialog routines check which main page and sub page are selected and open the matching
' dialog; for the Edit dialog they first load the record at the stored row index. GC_TM_Apply,
' GC_TM_DirectApply, GC_TM_Add, GC_TM_MAdd and GC_TM_DeleteTeam each open and close the file
' themselves. The Loading setting makes GC_TM_DirectApply do nothing while GC_TM_Add and
' GC_TM_MAdd fill a new grid row.
Imports System.IO

Module Edit

    ''' <summary>
    ''' Path of the unpacked teams table, resolved against the working directory, that the routines
    ''' here read and write; GC_TM_DeleteTeam takes its path as a parameter, and Delete passes this
    ''' field to it.
    ''' </summary>
    Public temp_gc_teams_file As String = "Binaries\temp\gc_tm_file.u.upk\file_0"

#Region "Edit_ShowDialog"
    ''' <summary>
    ''' Opens the edit dialog that matches the selected main page and sub page. Each branch is a
    ''' separate If on the page caption, so a caption that differs from these strings opens nothing.
    ''' For Game Commentary teams, the dialog's controls are filled from the file before it is
    ''' shown.
    ''' </summary>
    Public Sub Edit_ShowDialog()

        '==================================================================================================
        '================================ GAME COMMENTARY =================================================
        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Game Commentary" Then

            '==================================================================================================
            '================================ TEAMS ===========================================================
            If Frm_Main.RadPageView_GC.SelectedPage.Text = "Teams" Then

                ' A selected cell is required, yet the record loaded below is the one at the
                ' GC_TM_rowindex setting, not at the selected cell's row.
                If Frm_Main.RadGridView_GC_TM.SelectedCells.Count > 0 Then
                    Dim Team_Index As Integer
                    Dim TeamId As Integer
                    Dim TeamType As Integer
                    Dim Team_Count As Integer
                    ' These thirteen variables receive the UInt32 fields in file order and are
                    ' copied one-to-one into the dialog's text boxes.
                    Dim VP_V1 As Integer
                    Dim VP_V2 As Integer
                    Dim VP_T0 As Integer
                    Dim VP_T1 As Integer
                    Dim VP_T2 As Integer
                    Dim VP_T3 As Integer
                    Dim VP_T4 As Integer
                    Dim VP_T5 As Integer
                    Dim VP_T6 As Integer
                    Dim VP_T7 As Integer
                    Dim VP_TB As Integer
                    Dim VK_T0 As Integer
                    Dim VM_T0 As Integer


                    ' Grid row N maps to file record N, so the setting must already hold the row
                    ' the user picked.
                    Team_Index = My.Settings.GC_TM_rowindex

                    ' The reader is closed only after every field has been read and copied into
                    ' the dialog, which happens before ShowDialog blocks.
                    Dim Br_gc_tm_file As BinaryReader = New BinaryReader(File.OpenRead(temp_gc_teams_file))
                    Br_gc_tm_file.BaseStream.Seek(0, SeekOrigin.Begin)
                    ' The first four bytes hold the record count; here it is only shown in the
                    ' dialog's count editor.
                    Team_Count = Br_gc_tm_file.ReadUInt32

                    ' Records start after the four-byte count and are 60 bytes each, so record N
                    ' begins at N*60+4. For N = 2 that is 124: the id sits at 124, the type at
                    ' 126, VP_V1 at 128 and VM_T0 at 176, and the record ends at 184.
                    Br_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 4, SeekOrigin.Begin)
                    TeamId = Br_gc_tm_file.ReadUInt16

                    Br_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 6, SeekOrigin.Begin)
                    TeamType = Br_gc_tm_file.ReadUInt16

                    Br_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 8, SeekOrigin.Begin)
                    ' The thirteen UInt32 values follow the two UInt16 fields in 4-byte steps,
                    ' from record offset 4 up to 56, so the last ends exactly at the record's 60th
                    ' byte. Every Seek goes to an absolute offset, so no read depends on where the
                    ' previous one stopped.
                    VP_V1 = Br_gc_tm_file.ReadUInt32
                    Br_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 12, SeekOrigin.Begin)
                    VP_V2 = Br_gc_tm_file.ReadUInt32

                    Br_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 16, SeekOrigin.Begin)
                    VP_T0 = Br_gc_tm_file.ReadUInt32
                    Br_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 20, SeekOrigin.Begin)
                    VP_T1 = Br_gc_tm_file.ReadUInt32
                    Br_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 24, SeekOrigin.Begin)
                    VP_T2 = Br_gc_tm_file.ReadUInt32
                    Br_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 28, SeekOrigin.Begin)
                    VP_T3 = Br_gc_tm_file.ReadUInt32
                    Br_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 32, SeekOrigin.Begin)
                    VP_T4 = Br_gc_tm_file.ReadUInt32
                    Br_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 36, SeekOrigin.Begin)
                    VP_T5 = Br_gc_tm_file.ReadUInt32
                    Br_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 40, SeekOrigin.Begin)
                    VP_T6 = Br_gc_tm_file.ReadUInt32
                    Br_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 44, SeekOrigin.Begin)
                    VP_T7 = Br_gc_tm_file.ReadUInt32
                    Br_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 48, SeekOrigin.Begin)
                    VP_TB = Br_gc_tm_file.ReadUInt32


                    Br_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 52, SeekOrigin.Begin)
                    VK_T0 = Br_gc_tm_file.ReadUInt32

                    Br_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 56, SeekOrigin.Begin)
                    VM_T0 = Br_gc_tm_file.ReadUInt32

                    ' The numbers become text through implicit conversion when assigned to the
                    ' text boxes; GC_TM_Apply turns the text back into numbers with CUInt.
                    Frm_GC_TM_Edit.RadSpinEditor_GC_TM_TeamId.Value = TeamId
                    Frm_GC_TM_Edit.RadTextBox_GC_TM_VP_V1.Text = VP_V1
                    Frm_GC_TM_Edit.RadTextBox_GC_TM_VP_V2.Text = VP_V2
                    Frm_GC_TM_Edit.RadTextBox_GC_TM_VP_T0.Text = VP_T0
                    Frm_GC_TM_Edit.RadTextBox_GC_TM_VP_T1.Text = VP_T1
                    Frm_GC_TM_Edit.RadTextBox_GC_TM_VP_T2.Text = VP_T2
                    Frm_GC_TM_Edit.RadTextBox_GC_TM_VP_T3.Text = VP_T3
                    Frm_GC_TM_Edit.RadTextBox_GC_TM_VP_T4.Text = VP_T4
                    Frm_GC_TM_Edit.RadTextBox_GC_TM_VP_T5.Text = VP_T5
                    Frm_GC_TM_Edit.RadTextBox_GC_TM_VP_T6.Text = VP_T6
                    Frm_GC_TM_Edit.RadTextBox_GC_TM_VP_T7.Text = VP_T7
                    Frm_GC_TM_Edit.RadTextBox_GC_TM_VP_TB.Text = VP_TB
                    Frm_GC_TM_Edit.RadTextBox_GC_TM_VK_T0.Text = VK_T0
                    Frm_GC_TM_Edit.RadTextBox_GC_TM_VM_T0.Text = VM_T0

                    ' Only stored types 0 and 1 select an item; any other value leaves the
                    ' drop-down's current selection unchanged.
                    If TeamType = 0 Then Frm_GC_TM_Edit.RadDropDownList_GC_TM_TeamType.SelectedIndex = 0
                    If TeamType = 1 Then Frm_GC_TM_Edit.RadDropDownList_GC_TM_TeamType.SelectedIndex = 1

                    ' The count shown here comes from the file header, not from the grid's row
                    ' count.
                    Frm_GC_TM_Edit.RadSpinEditor_TM_Count.Value = Team_Count
                    Br_gc_tm_file.Close()

                    ' ShowDialog blocks until the dialog closes; the dialog's edits are written
                    ' back by GC_TM_Apply, not here.
                    Frm_GC_TM_Edit.ShowDialog()


                End If

            End If

            ' The Game Commentary player dialog opens without a selection check and with nothing
            ' loaded into it from this module.
            If Frm_Main.RadPageView_GC.SelectedPage.Text = "Players" Then
                Frm_GC_PL_Edit.ShowDialog()
            End If


        End If

        '==================================================================================================
        '========================= STADIUM ANNOUNCER ======================================================
        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Stadium Announcer" Then
            '==================================================================================================
            '================================ TEAMS ===========================================================
            If Frm_Main.RadPageView_SA.SelectedPage.Text = "Teams" AndAlso Frm_Main.RadGridView_SA_TM.SelectedCells.Count > 0 Then
                Dim Team_Index As Integer

                Team_Index = Frm_Main.RadGridView_SA_TM.SelectedCells(0).RowInfo.Index

                ' The Stadium Announcer team and player dialogs open only when their own grid has
                ' a selected cell; nothing is loaded into them here.
                Frm_SA_TM_Edit.ShowDialog()

            End If
            '==================================================================================================
            '================================ PLAYERS =========================================================
            If Frm_Main.RadPageView_SA.SelectedPage.Text = "Players" AndAlso Frm_Main.RadGridView_SA_PL.SelectedCells.Count > 0 Then
                Dim PL_Index As Integer

                PL_Index = Frm_Main.RadGridView_SA_PL.SelectedCells(0).RowInfo.Index

                Frm_SA_PL_Edit.ShowDialog()

            End If

        End If
        '==================================================================================================
        '================================ CHANTS ==========================================================
        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Chants" Then
            ' Chants has no sub page, so only the chants grid's selection is checked.
            If Frm_Main.RadGridView_C.SelectedCells.Count > 0 Then
                Dim CH_Index As Integer
                CH_Index = Frm_Main.RadGridView_C.SelectedCells(0).RowInfo.Index


                ' The chants dialog is shown modally, like the others, and nothing is read from
                ' the file for it here.
                Frm_CH_Edit.ShowDialog()
            End If
        End If

    End Sub

#End Region

#Region "Add_ShowDialog"
    ''' <summary>
    ''' Opens the add dialog for the selected page, using the same caption tests as Edit_ShowDialog.
    ''' No record is read, because GC_TM_Add builds the new record from the dialog's own fields.
    ''' </summary>
    Public Sub Add_ShowDialog()

        '==================================================================================================
        '================================ GAME COMMENTARY =================================================
        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Game Commentary" Then

            '==================================================================================================
            '================================ TEAMS ===========================================================
            If Frm_Main.RadPageView_GC.SelectedPage.Text = "Teams" Then
                ' Adding a Game Commentary team needs a selected cell, although GC_TM_Add always
                ' appends after the last row whatever row is selected.
                If Frm_Main.RadGridView_GC_TM.SelectedCells.Count > 0 Then
                    Dim Team_Index As Integer
                    Team_Index = Frm_Main.RadGridView_GC_TM.SelectedCells(0).RowInfo.Index
                    Frm_GC_TM_Add.ShowDialog()
                End If
            End If

            ' The player add dialog opens whether or not anything is selected.
            If Frm_Main.RadPageView_GC.SelectedPage.Text = "Players" Then
                Frm_GC_PL_Add.ShowDialog()
            End If

        End If

        '==================================================================================================
        '========================= STADIUM ANNOUNCER ======================================================
        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Stadium Announcer" Then

            '==================================================================================================
            '============================= TEAMS ==============================================================
            If Frm_Main.RadPageView_SA.SelectedPage.Text = "Teams" AndAlso Frm_Main.RadGridView_SA_TM.SelectedCells.Count > 0 Then

                Dim Team_Index As Integer
                Team_Index = Frm_Main.RadGridView_SA_TM.SelectedCells(0).RowInfo.Index

                ' Shown modally; whatever the dialog does on confirm is outside this module.
                Frm_SA_TM_Add.ShowDialog()

            End If
            '=============================================================================================
            '============================= PLAYERS =======================================================
            If Frm_Main.RadPageView_SA.SelectedPage.Text = "Players" AndAlso Frm_Main.RadGridView_SA_PL.SelectedCells.Count > 0 Then
                Dim PL_Index As Integer

                PL_Index = Frm_Main.RadGridView_SA_PL.SelectedCells(0).RowInfo.Index

                Frm_SA_PL_Add.ShowDialog()
            End If

        End If
        '==================================================================================================
        '================================ CHANTS ==========================================================
        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Chants" Then

            ' The chants add dialog, like the edit dialog, opens only when the chants grid has a
            ' selected cell.
            If Frm_Main.RadGridView_C.SelectedCells.Count > 0 Then

                Dim CH_Index As Integer
                CH_Index = Frm_Main.RadGridView_C.SelectedCells(0).RowInfo.Index

                Frm_CH_Add.ShowDialog()
            End If

        End If

    End Sub


#End Region

#Region "MAdd_ShowDialog"
    ''' <summary>
    ''' Opens the multi-add dialogs, routed by page caption the same way as Add_ShowDialog. For Game
    ''' Commentary teams, the type chosen in this dialog is what GC_TM_MAdd later writes for each
    ''' appended record.
    ''' </summary>
    Public Sub MAdd_ShowDialog()

        '==================================================================================================
        '================================ GAME COMMENTARY =================================================
        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Game Commentary" Then

            '==================================================================================================
            '================================ TEAMS ===========================================================
            If Frm_Main.RadPageView_GC.SelectedPage.Text = "Teams" Then
                If Frm_Main.RadGridView_GC_TM.SelectedCells.Count > 0 Then
                    Dim Team_Index As Integer
                    Team_Index = Frm_Main.RadGridView_GC_TM.SelectedCells(0).RowInfo.Index
                    ' Needs a selected cell, like the single add; GC_TM_MAdd appends after the
                    ' last grid row regardless.
                    Frm_GC_TM_MAdd.ShowDialog()
                End If
            End If
            '==================================================================================================
            '================================ PLAYERS =========================================================
            If Frm_Main.RadPageView_GC.SelectedPage.Text = "Players" Then
                ' The player multi-add dialog opens without a selection check.
                Frm_GC_PL_MAdd.ShowDialog()
            End If

        End If

        '==================================================================================================
        '========================= STADIUM ANNOUNCER ======================================================
        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Stadium Announcer" Then

            '==================================================================================================
            '============================= TEAMS ==============================================================
            If Frm_Main.RadPageView_SA.SelectedPage.Text = "Teams" AndAlso Frm_Main.RadGridView_SA_TM.SelectedCells.Count > 0 Then

                Dim Team_Index As Integer
                Team_Index = Frm_Main.RadGridView_SA_TM.SelectedCells(0).RowInfo.Index

                Frm_SA_TM_MAdd.ShowDialog()

            End If
            '=============================================================================================
            '============================= PLAYERS =======================================================
            If Frm_Main.RadPageView_SA.SelectedPage.Text = "Players" AndAlso Frm_Main.RadGridView_SA_PL.SelectedCells.Count > 0 Then
                Dim PL_Index As Integer

                PL_Index = Frm_Main.RadGridView_SA_PL.SelectedCells(0).RowInfo.Index

                Frm_SA_PL_MAdd.ShowDialog()
            End If

        End If
        '==================================================================================================
        '================================ CHANTS ==========================================================
        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Chants" Then

            If Frm_Main.RadGridView_C.SelectedCells.Count > 0 Then

                Dim CH_Index As Integer
                CH_Index = Frm_Main.RadGridView_C.SelectedCells(0).RowInfo.Index

                Frm_CH_MAdd.ShowDialog()

            End If

        End If

    End Sub
#End Region

#Region "Delete"
    ''' <summary>
    ''' Deletes the selected Game Commentary team, meaning the row of the first selected cell, by
    ''' removing its record and grid row through GC_TM_DeleteTeam.
    ''' </summary>
    Public Sub Delete()

        '==================================================================================================
        '================================ GAME COMMENTARY =================================================
        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Game Commentary" Then


            '==================================================================================================
            '================================ TEAMS ===========================================================
            If Frm_Main.RadPageView_GC.SelectedPage.Text = "Teams" Then
                If Frm_Main.RadGridView_GC_TM.SelectedCells.Count > 0 Then
                    Dim TeamIndex As UInteger
                    ' Unlike Edit_ShowDialog, the row comes from the first selected cell, not from
                    ' the GC_TM_rowindex setting. The UInteger is passed to an Integer parameter,
                    ' which holds any grid row index.
                    TeamIndex = Frm_Main.RadGridView_GC_TM.SelectedCells(0).RowInfo.Index
                    GC_TM_DeleteTeam(temp_gc_teams_file, TeamIndex)

                End If
            End If

            If Frm_Main.RadPageView_GC.SelectedPage.Text = "Players" Then

            End If

        End If

        '==================================================================================================
        '========================= STADIUM ANNOUNCER ======================================================
        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Stadium Announcer" Then

            '==================================================================================================
            '================================ TEAMS ===========================================================
            If Frm_Main.RadPageView_SA.SelectedPage.Text = "Teams" Then

            End If
            '==================================================================================================
            '================================ PLAYERS =========================================================
            If Frm_Main.RadPageView_SA.SelectedPage.Text = "Players" Then


            End If

        End If

        '==================================================================================================
        '================================ CHANTS ==========================================================
        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Chants" Then
            If Frm_Main.RadGridView_C.SelectedCells.Count > 0 Then

            End If

        End If
    End Sub
#End Region

#Region "GCTM"

    ''' <summary>
    ''' Writes the Edit dialog's fields into the record at the GC_TM_rowindex setting, then copies
    ''' the same values into that grid row. Each field is written in place at its own offset, so the
    ''' record count and the other records are left untouched.
    ''' </summary>
    Public Sub GC_TM_Apply()

        Dim Index As Integer
        Index = My.Settings.GC_TM_rowindex
        Dim TeamId As UInt16
        ' FileMode.Open requires the temp file to exist. As long as Index is below the record
        ' count, every write lands inside an existing record and the file does not grow.
        Dim Bw_gc_tm_file As BinaryWriter = New BinaryWriter(File.Open(temp_gc_teams_file, FileMode.Open))
        Dim Team_Name As String
        Dim Team_Type_String As String = "National"
        Bw_gc_tm_file.BaseStream.Seek(Index * 60 + 4, SeekOrigin.Begin)
        ' Convert.ToUInt16 rounds the spin editor's decimal value to a whole number and throws if
        ' the result lies outside 0 to 65535.
        TeamId = Convert.ToUInt16(Frm_GC_TM_Edit.RadSpinEditor_GC_TM_TeamId.Value)
        Bw_gc_tm_file.Write(TeamId)


        ' Team type
        Dim TeamType As UInt16 = 0
        ' Selected index 0 maps to type 0 and the text National, and index 1 to type 1 and Club;
        ' any other index keeps the defaults of 0 and National.
        If Frm_GC_TM_Edit.RadDropDownList_GC_TM_TeamType.SelectedIndex = 0 Then
            TeamType = 0
            Team_Type_String = "National"
        End If

        If Frm_GC_TM_Edit.RadDropDownList_GC_TM_TeamType.SelectedIndex = 1 Then
            TeamType = 1
            Team_Type_String = "Club"
        End If
        ' The type is a UInt16 at record offset 2, directly after the two-byte id.
        Bw_gc_tm_file.BaseStream.Seek(Index * 60 + 6, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(TeamType)


        ' A single As clause gives all thirteen names the UInt32 type, so each Write below emits
        ' exactly four bytes.
        Dim VP_V1, VP_V2, _
       VP_T0, VP_T1, VP_T2, VP_T3, _
        VP_T4, VP_T5, VP_T6, VP_T7, _
         VP_TB, _
            VK_T0, _
               VM_T0 As UInt32

        ' The dialog's Apply calls this only once every value box holds a whole number from 0 to
        ' 4294967295, so CUInt does not throw between the writes below.
        VP_V1 = CUInt(Frm_GC_TM_Edit.RadTextBox_GC_TM_VP_V1.Text)
        ' BinaryWriter stores each value as four little-endian bytes at its fixed record offset;
        ' for row 0, VP_V1 lands at file offset 8.
        Bw_gc_tm_file.BaseStream.Seek(Index * 60 + 8, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VP_V1)

        VP_V2 = CUInt(Frm_GC_TM_Edit.RadTextBox_GC_TM_VP_V2.Text)
        Bw_gc_tm_file.BaseStream.Seek(Index * 60 + 12, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VP_V2)


        VP_T0 = CUInt(Frm_GC_TM_Edit.RadTextBox_GC_TM_VP_T0.Text)
        Bw_gc_tm_file.BaseStream.Seek(Index * 60 + 16, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VP_T0)

        VP_T1 = CUInt(Frm_GC_TM_Edit.RadTextBox_GC_TM_VP_T1.Text)
        Bw_gc_tm_file.BaseStream.Seek(Index * 60 + 20, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VP_T1)

        VP_T2 = CUInt(Frm_GC_TM_Edit.RadTextBox_GC_TM_VP_T2.Text)
        Bw_gc_tm_file.BaseStream.Seek(Index * 60 + 24, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VP_T2)


        VP_T3 = CUInt(Frm_GC_TM_Edit.RadTextBox_GC_TM_VP_T3.Text)
        Bw_gc_tm_file.BaseStream.Seek(Index * 60 + 28, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VP_T3)

        VP_T4 = CUInt(Frm_GC_TM_Edit.RadTextBox_GC_TM_VP_T4.Text)
        Bw_gc_tm_file.BaseStream.Seek(Index * 60 + 32, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VP_T4)

        VP_T5 = CUInt(Frm_GC_TM_Edit.RadTextBox_GC_TM_VP_T5.Text)
        Bw_gc_tm_file.BaseStream.Seek(Index * 60 + 36, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VP_T5)


        VP_T6 = CUInt(Frm_GC_TM_Edit.RadTextBox_GC_TM_VP_T6.Text)
        Bw_gc_tm_file.BaseStream.Seek(Index * 60 + 40, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VP_T6)


        VP_T7 = CUInt(Frm_GC_TM_Edit.RadTextBox_GC_TM_VP_T7.Text)
        Bw_gc_tm_file.BaseStream.Seek(Index * 60 + 44, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VP_T7)


        VP_TB = CUInt(Frm_GC_TM_Edit.RadTextBox_GC_TM_VP_TB.Text)
        Bw_gc_tm_file.BaseStream.Seek(Index * 60 + 48, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VP_TB)

        VK_T0 = CUInt(Frm_GC_TM_Edit.RadTextBox_GC_TM_VK_T0.Text)
        Bw_gc_tm_file.BaseStream.Seek(Index * 60 + 52, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VK_T0)

        VM_T0 = CUInt(Frm_GC_TM_Edit.RadTextBox_GC_TM_VM_T0.Text)
        Bw_gc_tm_file.BaseStream.Seek(Index * 60 + 56, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VM_T0)

        ' The writer is closed before the grid cells change, so the writes are flushed and the
        ' file is released before any routine here opens it again.
        Bw_gc_tm_file.Close()

        ' The display name comes from two parallel list boxes: the position of the id's exact text
        ' in the id list picks the name at the same position in the names list. An id that is not
        ' listed keeps the placeholder Unknow!!!.
        Team_Name = "Unknow!!!"
        ' FindStringExact takes a string, so TeamId is passed as its decimal text; it returns -1
        ' when no item matches.
        Dim Id As Integer = Frm_Main.ListBox_Database_Teams_Id.FindStringExact(TeamId)
        If Id > -1 Then
            Team_Name = Frm_Main.ListBox_Database_Teams_Names.Items(Id)
        End If


        ' Grid columns follow the record order: column 0 is the name, 1 the id, 2 the type text,
        ' and 3 to 15 the thirteen values in file order.
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(0).Value = Team_Name
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(1).Value = TeamId
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(2).Value = Team_Type_String
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(3).Value = VP_V1
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(4).Value = VP_V2
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(5).Value = VP_T0
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(6).Value = VP_T1
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(7).Value = VP_T2
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(8).Value = VP_T3
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(9).Value = VP_T4
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(10).Value = VP_T5
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(11).Value = VP_T6
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(12).Value = VP_T7
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(13).Value = VP_TB
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(14).Value = VK_T0
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(15).Value = VM_T0


    End Sub


    ''' <summary>
    ''' The Edit and Add dialogs' check: every value box must hold a whole number that fits its
    ''' UInt32 field. Otherwise an error is shown and False returned.
    ''' </summary>
    Public Function GC_TM_ValuesValid(ByVal Values As Control) As Boolean
        ' Only the container's direct RadTextBox children are tested, not boxes inside nested
        ' containers, and a container with no such boxes passes because All is true for an empty
        ' set. TryParse rejects empty text, fractions and anything above 4294967295.
        If Values.Controls.OfType(Of Telerik.WinControls.UI.RadTextBox)().All(Function(Box) UInteger.TryParse(Box.Text, Nothing)) Then Return True
        MsgBox("Each value must be a whole number from 0 to 4294967295.", vbOKOnly, "Error")
        Return False
    End Function

    ''' <summary>
    ''' Writes one grid row back to its record, reading the id, type and values from the row's
    ''' cells. It does nothing while the Loading setting is True, which GC_TM_Add and GC_TM_MAdd set
    ''' while they fill new rows.
    ''' </summary>
    Public Sub GC_TM_DirectApply(ByVal Team_Index As Integer)
        If My.Settings.Loading = False Then
            ' A row whose id is not a whole number from 0 to 65535, or one of whose values is not one
            ' from 0 to 4294967295, is not written: the file keeps the record until the row is mended.
            Dim Row As Telerik.WinControls.UI.GridViewRowInfo = Frm_Main.RadGridView_GC_TM.Rows(Team_Index)
            ' Column 1 must parse as UInt16, and columns 3 through 15, the thirteen indices that
            ' Range(3, 13) yields, must each parse as UInt32. CStr turns an empty cell into an
            ' empty string, which fails the parse.
            If Not UShort.TryParse(CStr(Row.Cells(1).Value), Nothing) OrElse Enumerable.Range(3, 13).Any(Function(Column) Not UInteger.TryParse(CStr(Row.Cells(Column).Value), Nothing)) Then
                MsgBox("The team id must be a whole number from 0 to 65535, and each value one from 0 to 4294967295.", vbOKOnly, "Error")
                Exit Sub
            End If
            ' The file is opened only after the check passes, so a rejected row never opens it.
            Dim Bw_gc_tm_file As BinaryWriter = New BinaryWriter(File.Open(temp_gc_teams_file, FileMode.Open))

            ' Team Id
            Dim TeamId As UInt16
            ' The row was checked above, so neither CUShort nor the UInt32 conversions below throw.
            TeamId = CUShort(Frm_Main.RadGridView_GC_TM.Rows(Team_Index).Cells(1).Value)
            ' Same layout as GC_TM_Apply: record N starts at N*60+4, with the id first and then
            ' the type.
            Bw_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 4, SeekOrigin.Begin)
            Bw_gc_tm_file.Write(TeamId)

            ' Team type
            Dim TeamType As UInt16 = 0
            Dim Team_Type_String As String = "National"
            ' The type text decides the stored value: Club gives 1, National gives 0, and any
            ' other text is stored as 0 with the cell reset to National below.
            If Frm_Main.RadGridView_GC_TM.Rows(Team_Index).Cells(2).Value = "National" Then
                TeamType = 0
                Team_Type_String = "National"
            ElseIf Frm_Main.RadGridView_GC_TM.Rows(Team_Index).Cells(2).Value = "Club" Then
                TeamType = 1
                Team_Type_String = "Club"
            Else
                TeamType = 0
            End If
            Bw_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 6, SeekOrigin.Begin)
            Bw_gc_tm_file.Write(TeamType)


            ' The VPs
            Dim VP_V1, _
                VP_V2, _
                VP_T0, _
                VP_T1, _
                VP_T2, _
                VP_T3, _
                VP_T4, _
                VP_T5, _
                VP_T6, _
                VP_T7, _
                VP_TB, _
                VK_T0, _
                VM_T0 As UInt32

            ' Columns 3 to 15 map to record offsets 4 to 56 in steps of 4, so column C goes to
            ' file offset Team_Index*60+4+(C-2)*4; for column 3 of row 1 that is 68, and for
            ' column 15 it is 116.
            VP_V1 = Frm_Main.RadGridView_GC_TM.Rows(Team_Index).Cells(3).Value
            Bw_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 8, SeekOrigin.Begin)
            Bw_gc_tm_file.Write(VP_V1)

            VP_V2 = Frm_Main.RadGridView_GC_TM.Rows(Team_Index).Cells(4).Value
            Bw_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 12, SeekOrigin.Begin)
            Bw_gc_tm_file.Write(VP_V2)

            VP_T0 = Frm_Main.RadGridView_GC_TM.Rows(Team_Index).Cells(5).Value
            Bw_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 16, SeekOrigin.Begin)
            Bw_gc_tm_file.Write(VP_T0)

            VP_T1 = Frm_Main.RadGridView_GC_TM.Rows(Team_Index).Cells(6).Value
            Bw_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 20, SeekOrigin.Begin)
            Bw_gc_tm_file.Write(VP_T1)

            VP_T2 = Frm_Main.RadGridView_GC_TM.Rows(Team_Index).Cells(7).Value
            Bw_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 24, SeekOrigin.Begin)
            Bw_gc_tm_file.Write(VP_T2)

            VP_T3 = Frm_Main.RadGridView_GC_TM.Rows(Team_Index).Cells(8).Value
            Bw_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 28, SeekOrigin.Begin)
            Bw_gc_tm_file.Write(VP_T3)

            VP_T4 = Frm_Main.RadGridView_GC_TM.Rows(Team_Index).Cells(9).Value
            Bw_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 32, SeekOrigin.Begin)
            Bw_gc_tm_file.Write(VP_T4)

            VP_T5 = Frm_Main.RadGridView_GC_TM.Rows(Team_Index).Cells(10).Value
            Bw_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 36, SeekOrigin.Begin)
            Bw_gc_tm_file.Write(VP_T5)

            VP_T6 = Frm_Main.RadGridView_GC_TM.Rows(Team_Index).Cells(11).Value
            Bw_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 40, SeekOrigin.Begin)
            Bw_gc_tm_file.Write(VP_T6)

            VP_T7 = Frm_Main.RadGridView_GC_TM.Rows(Team_Index).Cells(12).Value
            Bw_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 44, SeekOrigin.Begin)
            Bw_gc_tm_file.Write(VP_T7)


            VP_TB = Frm_Main.RadGridView_GC_TM.Rows(Team_Index).Cells(13).Value
            Bw_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 48, SeekOrigin.Begin)
            Bw_gc_tm_file.Write(VP_TB)

            VK_T0 = Frm_Main.RadGridView_GC_TM.Rows(Team_Index).Cells(14).Value
            Bw_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 52, SeekOrigin.Begin)
            Bw_gc_tm_file.Write(VK_T0)

            VM_T0 = Frm_Main.RadGridView_GC_TM.Rows(Team_Index).Cells(15).Value
            Bw_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 56, SeekOrigin.Begin)
            Bw_gc_tm_file.Write(VM_T0)

            ' Closed before the name and type cells are set, so the file is released before the
            ' grid changes.
            Bw_gc_tm_file.Close()

            Dim Team_Name As String = "Unknow!!!"
            Dim Id As Integer = Frm_Main.ListBox_Database_Teams_Id.FindStringExact(TeamId)
            If Id > -1 Then
                Team_Name = Frm_Main.ListBox_Database_Teams_Names.Items(Id)
            End If


            ' Only the name and type cells are rewritten; the id and value cells already hold
            ' exactly what was written.
            Frm_Main.RadGridView_GC_TM.Rows(Team_Index).Cells(0).Value = Team_Name

            Frm_Main.RadGridView_GC_TM.Rows(Team_Index).Cells(2).Value = Team_Type_String
        End If

    End Sub


    ''' <summary>
    ''' Appends one record built from the Add dialog and adds a matching grid row. Index is the
    ''' current row count, which equals the new record's number only when the file holds that many
    ''' records, so the header, the file length and the grid must agree on entry.
    ''' </summary>
    Public Sub GC_TM_Add()
        ' Set first so that GC_TM_DirectApply ignores the row while its cells are being filled; it
        ' is cleared at the end.
        My.Settings.Loading = True
        Dim Index As UInteger = Frm_Main.RadGridView_GC_TM.Rows.Count
        Dim Bw_gc_tm_file As BinaryWriter = New BinaryWriter(File.Open(temp_gc_teams_file, FileMode.Open))
        Bw_gc_tm_file.BaseStream.Seek(0, SeekOrigin.Begin)
        ' The new count is the grid's row count plus one; the header's old value is overwritten
        ' without being read. Five rows give a count of 6.
        Dim TM_Count As UInteger = Frm_Main.RadGridView_GC_TM.Rows.Count + 1
        Bw_gc_tm_file.Write(TM_Count)

        ' New Byte(59) gives 60 zero bytes, one whole record, appended at the end of the file; the
        ' fields below are then written into it. With five records the file is 304 bytes long, the
        ' new record fills bytes 304 to 363, and its id goes at 5*60+4 = 304.
        Dim TM_Zero As Byte() = New Byte(59) {}
        Bw_gc_tm_file.BaseStream.Seek(0, SeekOrigin.End)
        Bw_gc_tm_file.Write(TM_Zero)

        Dim Team_Name As String
        Dim Team_Type_String As String = "National"

        ' Team Id
        Dim TeamId As UInt16
        ' The field offsets are the same as in GC_TM_Apply, counted from the appended record's
        ' start.
        Bw_gc_tm_file.BaseStream.Seek((Index * 60) + 4, SeekOrigin.Begin)
        TeamId = Convert.ToUInt16(Frm_GC_TM_Add.RadSpinEditor_GC_TM_TeamId.Value)
        Bw_gc_tm_file.Write(TeamId)


        ' Team type
        Dim TeamType As UInt16 = 0
        If Frm_GC_TM_Add.RadDropDownList_GC_TM_TeamType.SelectedIndex = 0 Then
            TeamType = 0
            Team_Type_String = "National"
        End If

        If Frm_GC_TM_Add.RadDropDownList_GC_TM_TeamType.SelectedIndex = 1 Then
            TeamType = 1
            Team_Type_String = "Club"
        End If
        Bw_gc_tm_file.BaseStream.Seek((Index * 60) + 6, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(TeamType)

        ' The VPs
        Dim VP_V1, VP_V2, _
        VP_T0, VP_T1, VP_T2, VP_T3, _
         VP_T4, VP_T5, VP_T6, VP_T7, _
          VP_TB, _
             VK_T0, _
                VM_T0 As UInt32

        ' CUInt throws on text outside the UInt32 range; GC_TM_ValuesValid rejects such text when
        ' the dialog calls it first.
        VP_V1 = CUInt(Frm_GC_TM_Add.RadTextBox_GC_TM_VP_V1.Text)
        Bw_gc_tm_file.BaseStream.Seek((Index * 60) + 8, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VP_V1)

        VP_V2 = CUInt(Frm_GC_TM_Add.RadTextBox_GC_TM_VP_V2.Text)
        Bw_gc_tm_file.BaseStream.Seek((Index * 60) + 12, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VP_V2)


        VP_T0 = CUInt(Frm_GC_TM_Add.RadTextBox_GC_TM_VP_T0.Text)
        Bw_gc_tm_file.BaseStream.Seek((Index * 60) + 16, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VP_T0)

        VP_T1 = CUInt(Frm_GC_TM_Add.RadTextBox_GC_TM_VP_T1.Text)
        Bw_gc_tm_file.BaseStream.Seek((Index * 60) + 20, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VP_T1)

        VP_T2 = CUInt(Frm_GC_TM_Add.RadTextBox_GC_TM_VP_T2.Text)
        Bw_gc_tm_file.BaseStream.Seek((Index * 60) + 24, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VP_T2)


        VP_T3 = CUInt(Frm_GC_TM_Add.RadTextBox_GC_TM_VP_T3.Text)
        Bw_gc_tm_file.BaseStream.Seek((Index * 60) + 28, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VP_T3)

        VP_T4 = CUInt(Frm_GC_TM_Add.RadTextBox_GC_TM_VP_T4.Text)
        Bw_gc_tm_file.BaseStream.Seek((Index * 60) + 32, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VP_T4)

        VP_T5 = CUInt(Frm_GC_TM_Add.RadTextBox_GC_TM_VP_T5.Text)
        Bw_gc_tm_file.BaseStream.Seek((Index * 60) + 36, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VP_T5)


        VP_T6 = CUInt(Frm_GC_TM_Add.RadTextBox_GC_TM_VP_T6.Text)
        Bw_gc_tm_file.BaseStream.Seek((Index * 60) + 40, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VP_T6)


        VP_T7 = CUInt(Frm_GC_TM_Add.RadTextBox_GC_TM_VP_T7.Text)
        Bw_gc_tm_file.BaseStream.Seek((Index * 60) + 44, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VP_T7)


        VP_TB = CUInt(Frm_GC_TM_Add.RadTextBox_GC_TM_VP_TB.Text)
        Bw_gc_tm_file.BaseStream.Seek((Index * 60) + 48, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VP_TB)

        VK_T0 = CUInt(Frm_GC_TM_Add.RadTextBox_GC_TM_VK_T0.Text)
        Bw_gc_tm_file.BaseStream.Seek((Index * 60) + 52, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VK_T0)

        VM_T0 = CUInt(Frm_GC_TM_Add.RadTextBox_GC_TM_VM_T0.Text)
        Bw_gc_tm_file.BaseStream.Seek((Index * 60) + 56, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(VM_T0)

        ' Closed before Rows.Add, so the writes are flushed before the grid changes.
        Bw_gc_tm_file.Close()




        ' Same name lookup as GC_TM_Apply; an id missing from the id list shows the placeholder.
        Team_Name = "Unknow!!!"
        Dim Id As Integer = Frm_Main.ListBox_Database_Teams_Id.FindStringExact(TeamId)
        If Id > -1 Then
            Team_Name = Frm_Main.ListBox_Database_Teams_Names.Items(Id)
        End If


        ' Rows.Add appends the new row at position Index, so the cells set next belong to that
        ' row, matching the appended record.
        Frm_Main.RadGridView_GC_TM.Rows.Add("")
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(0).Value = Team_Name
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(1).Value = TeamId
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(2).Value = Team_Type_String
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(3).Value = VP_V1
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(4).Value = VP_V2
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(5).Value = VP_T0
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(6).Value = VP_T1
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(7).Value = VP_T2
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(8).Value = VP_T3
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(9).Value = VP_T4
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(10).Value = VP_T5
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(11).Value = VP_T6
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(12).Value = VP_T7
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(13).Value = VP_TB
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(14).Value = VK_T0
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(15).Value = VM_T0
        ' Loading is cleared only after every cell of the new row is set.
        My.Settings.Loading = False
    End Sub

    ''' <summary>
    ''' Appends a record holding only the given id and the MAdd dialog's chosen type, leaving all
    ''' thirteen values zero from the zeroed block. It also adds a grid row showing zeros to match.
    ''' Each call appends after the grid's current last row.
    ''' </summary>
    Public Sub GC_TM_MAdd(ByVal TeamId As Integer)
        My.Settings.Loading = True
        Dim Index As UInteger = Frm_Main.RadGridView_GC_TM.Rows.Count
        Dim Bw_gc_tm_file As BinaryWriter = New BinaryWriter(File.Open(temp_gc_teams_file, FileMode.Open))
        Bw_gc_tm_file.BaseStream.Seek(0, SeekOrigin.Begin)
        Dim TM_Count As UInteger = Frm_Main.RadGridView_GC_TM.Rows.Count + 1
        Bw_gc_tm_file.Write(TM_Count)

        Dim TM_Zero As Byte() = New Byte(59) {}
        Bw_gc_tm_file.BaseStream.Seek(0, SeekOrigin.End)
        Bw_gc_tm_file.Write(TM_Zero)

        Dim Team_Name As String
        Dim Team_Type_String As String = "National"

        ' Team Id
        Bw_gc_tm_file.BaseStream.Seek((Index * 60) + 4, SeekOrigin.Begin)
        ' TeamId is an Integer, so this writes four bytes covering record offsets 0 to 3. The type
        ' written next at offset 2 overwrites the upper two, leaving the low 16 bits as the id, so
        ' that order must be kept. For id 300, the record begins with bytes 2C 01.
        Bw_gc_tm_file.Write(TeamId)


        ' Team type
        Dim TeamType As UInt16 = 0
        If Frm_GC_TM_MAdd.RadDropDownList_GC_TM_TeamType.SelectedIndex = 0 Then
            TeamType = 0
            Team_Type_String = "National"
        End If

        If Frm_GC_TM_MAdd.RadDropDownList_GC_TM_TeamType.SelectedIndex = 1 Then
            TeamType = 1
            Team_Type_String = "Club"
        End If
        Bw_gc_tm_file.BaseStream.Seek((Index * 60) + 6, SeekOrigin.Begin)
        Bw_gc_tm_file.Write(TeamType)

        Bw_gc_tm_file.Close()

        Team_Name = "Unknow!!!"
        Dim Id As Integer = Frm_Main.ListBox_Database_Teams_Id.FindStringExact(TeamId)
        If Id > -1 Then
            Team_Name = Frm_Main.ListBox_Database_Teams_Names.Items(Id)
        End If


        Frm_Main.RadGridView_GC_TM.Rows.Add("")
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(0).Value = Team_Name
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(1).Value = TeamId
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(2).Value = Team_Type_String
        ' The value columns are set to 0, matching the zero bytes left in the new record.
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(3).Value = 0
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(4).Value = 0
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(5).Value = 0
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(6).Value = 0
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(7).Value = 0
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(8).Value = 0
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(9).Value = 0
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(10).Value = 0
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(11).Value = 0
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(12).Value = 0
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(13).Value = 0
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(14).Value = 0
        Frm_Main.RadGridView_GC_TM.Rows(Index).Cells(15).Value = 0
        My.Settings.Loading = False
    End Sub


    ''' <summary>
    ''' Removes record TeamIndex by rewriting the file as the bytes before it followed by the bytes
    ''' after it. It then sets the header count from the grid and deletes the grid row. The
    ''' parameter shadows the module field of the same name.
    ''' </summary>
    Public Sub GC_TM_DeleteTeam(ByVal temp_gc_teams_file As String, ByVal TeamIndex As Integer)

        ' Get full length file
        Dim Length_Full As Integer = File.ReadAllBytes(temp_gc_teams_file).Length

        Dim File_Part1 As Byte()
        Dim File_Part2 As Byte()

        Dim Br_gc_tm_file As BinaryReader = New BinaryReader(File.OpenRead(temp_gc_teams_file))
        Br_gc_tm_file.BaseStream.Seek(0, SeekOrigin.Begin)
        ' Part 1 is the four-byte header plus the TeamIndex records before the one being removed;
        ' for index 1 that is 64 bytes.
        File_Part1 = Br_gc_tm_file.ReadBytes(TeamIndex * 60 + 4)


        ' Part 2 starts at the next record, 60 bytes past the removed record's start. ReadBytes
        ' stops at end of file, so asking for more than remains returns only the rest. In a
        ' 184-byte file with three records, removing index 1 reads 60 of the 120 requested bytes
        ' from offset 124, leaving a 124-byte file.
        Br_gc_tm_file.BaseStream.Seek(TeamIndex * 60 + 64, SeekOrigin.Begin)
        File_Part2 = Br_gc_tm_file.ReadBytes(Length_Full - (TeamIndex * 60 + 4))
        Br_gc_tm_file.Close()


        ' The count is taken while the grid still shows the removed row, hence the minus one;
        ' three rows give 2.
        Dim Count As UInt32 = Frm_Main.RadGridView_GC_TM.Rows.Count - 1
        ' FileMode.Create truncates the file, so the two parts become its whole content; both were
        ' read and the reader closed beforehand.
        Dim bw As BinaryWriter = New BinaryWriter(File.Open(temp_gc_teams_file, FileMode.Create))

        bw.Write(File_Part1)
        bw.Write(File_Part2)

        ' The old count carried over at the front of part 1 is then overwritten with the new one.
        bw.BaseStream.Seek(0, SeekOrigin.Begin)
        bw.Write(Count)
        bw.Close()


        ' Delete from Grid View
        Frm_Main.RadGridView_GC_TM.Rows(TeamIndex).Delete()


    End Sub


    Public Sub GC_TM_Save()
        ' The packed table is written next to the temp file with a .pck suffix, and that file is
        ' what goes to CompressFile with the configured output path.
        GC_TM_Pack(temp_gc_teams_file, temp_gc_teams_file + ".pck")
        CompressFile(temp_gc_teams_file + ".pck", My.Settings.Files_GC_TM)
    End Sub

    ''' <summary>
    ''' Wraps the table file in a single-entry container. The layout is an Int32 1 at offset 0 and
    ''' the header value 8 at offset 4, then an entry at offset 8 holding the data offset, the data
    ''' size and one more fixed value, with the raw table at offset 32. A 184-byte table gives a
    ''' 216-byte output.
    ''' </summary>
    Public Sub GC_TM_Pack(ByVal filename As String, ByVal OutFilename As String)
        ' First look if the output file exists and delete it.
        If File.Exists(OutFilename) Then
            File.Delete(OutFilename)
        End If
        ' Creating and immediately closing leaves an empty file that the writer then opens with
        ' FileMode.Open.
        File.Create(OutFilename).Close()

        Dim bw As BinaryWriter = New BinaryWriter(File.Open(OutFilename, FileMode.Open))
        Dim Inputfile As Byte()
        ' Header is both the value stored at offset 4 and the offset where the entry is written.
        Dim Header As UInteger = 8
        Dim Contents1_Offset, Contents1_Size As UInteger
        ' Evaluates to 32. The 16-byte entry written at offset 8 ends at 24, so bytes 24 to 31
        ' stay zero.
        Contents1_Offset = 8 + Header + 16

        bw.BaseStream.Seek(0, SeekOrigin.Begin)
        ' The literal 1 is an Integer, so Write emits four bytes, 01 00 00 00.
        bw.Write(1)
        bw.BaseStream.Seek(4, SeekOrigin.Begin)
        bw.Write(Header)

        ' The real stuff of the file....
        bw.BaseStream.Seek(Header, SeekOrigin.Begin)


        'Start Writing contents ..
        Inputfile = File.ReadAllBytes(filename)
        ' --------- contents 1
        Contents1_Size = Inputfile.Length
        ' The entry sits at the header offset, 8, directly after the two leading fields.
        Dim Contents1_Info As UInteger = Header
        bw.BaseStream.Seek(Contents1_Info, SeekOrigin.Begin)
        bw.Write(Contents1_Offset)
        ' The size is the table's full length in bytes, taken from the array read above.
        bw.Write(Contents1_Size)
        ' An unsuffixed literal this large is typed Long, so Write emits eight bytes here, filling
        ' offsets 16 to 23.
        bw.Write(4294967280)


        ' Seeking past the end and then writing extends the file, and the skipped bytes read as
        ' zero.
        bw.BaseStream.Seek(Contents1_Offset, SeekOrigin.Begin)
        bw.Write(Inputfile)


        bw.Close()
    End Sub

#End Region


End Module
