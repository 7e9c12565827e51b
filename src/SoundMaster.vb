''' <summary>
''' Drives a main window that edits sound tables for game commentary teams and players, stadium
''' announcer teams and players, and chants. Tick_Main reads which page is selected, sets the ribbon
''' captions and the Edit, Sound Options and Save enable states, and resets
''' My.Settings.CurrentAdxSlot to 0. Open dispatches on the same page texts to one Open_ routine,
''' and each of those goes through Open_File, which copies and unpacks the chosen file under
''' TempFolder and returns its path. That path is stored in a per-table setting, and Tick_Main
''' enables Save only once that setting is non-empty.
''' </summary>
Module SoundMaster
    ''' <summary>
    ''' This is a relative path, so it resolves against the process's current directory; Open_File
    ''' creates it when it is needed.
    ''' </summary>
    Public TempFolder As String = "Binaries\temp\"
    ''' <summary>
    ''' Each table has its own temp base name, so unpacking one table does not overwrite another
    ''' table's copy under TempFolder.
    ''' </summary>
    Public tempFilename_GC_TM As String = "gc_tm_file"
    Public tempFilename_GC_PL As String = "gc_pl_file"
    Public tempFilename_SA_TM As String = "sa_tm_file"
    Public tempFilename_SA_PL As String = "sa_pl_file"
    Public tempFilename_C As String = "c_file"

    ''' <summary>
    ''' Recomputes the ribbon state from scratch on each call. Every branch first disables Edit and
    ''' Sound Options, then re-enables them only when that page's grid has a selected cell. If the
    ''' main page text matches none of the three names, nothing is changed.
    ''' </summary>
    Sub Tick_Main()
        Dim colindex As Integer
        Dim rowindex As Integer

        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Game Commentary" Then
            If Frm_Main.RadPageView_GC.SelectedPage.Text = "Teams" Then

                Frm_Main.RadRibbonBarGroup_Edit.Enabled = False
                Frm_Main.RadRibbonBarGroup_SoundOptions.Enabled = False
                My.Settings.CurrentAdxSlot = 0

                Frm_Main.RadRibbonBarGroup_File.Text = "G.C Teams File"
                Frm_Main.RadRibbonBarGroup_Edit.Text = "Edit G.C Teams"
                Frm_Main.RadRibbonBarGroup_SoundOptions.Text = "G.C Teams Sound Option"

                ' Sound Options is set True here, but the column test below decides its final
                ' value. Columns 0 to 2 hold the name, id and club/national type that Open_GC_TM
                ' writes, so only value columns from index 3 on enable it.
                If Frm_Main.RadGridView_GC_TM.SelectedCells.Count > 0 Then
                    Frm_Main.RadRibbonBarGroup_Edit.Enabled = True
                    Frm_Main.RadRibbonBarGroup_SoundOptions.Enabled = True

                    rowindex = Frm_Main.RadGridView_GC_TM.SelectedCells(0).RowInfo.Index
                    colindex = Frm_Main.RadGridView_GC_TM.SelectedCells(0).ColumnInfo.Index
                    If colindex > 2 Then
                        Frm_Main.RadRibbonBarGroup_SoundOptions.Enabled = True
                    Else
                        Frm_Main.RadRibbonBarGroup_SoundOptions.Enabled = False

                    End If
                End If
                ' Save depends only on whether Open_GC_TM stored a file path, not on whether the
                ' grid has any rows.
                If My.Settings.Files_GC_TM = "" Then
                    Frm_Main.RadButtonElement_Save.Enabled = False
                Else
                    Frm_Main.RadButtonElement_Save.Enabled = True
                End If
            End If

            ' Follows the same rules as the Teams branch, but here Sound Options is set only by
            ' the column test, with the same cutoff at index 2.
            If Frm_Main.RadPageView_GC.SelectedPage.Text = "Players" Then

                Frm_Main.RadRibbonBarGroup_Edit.Enabled = False
                Frm_Main.RadRibbonBarGroup_SoundOptions.Enabled = False
                My.Settings.CurrentAdxSlot = 0

                If My.Settings.Files_GC_PL = "" Then
                    Frm_Main.RadButtonElement_Save.Enabled = False
                Else
                    Frm_Main.RadButtonElement_Save.Enabled = True
                End If
                Frm_Main.RadRibbonBarGroup_File.Text = "G.C Players File"
                Frm_Main.RadRibbonBarGroup_Edit.Text = "Edit G.C Players"
                Frm_Main.RadRibbonBarGroup_SoundOptions.Text = "G.C Players Sound Option"

                If Frm_Main.RadGridView_GC_PL.SelectedCells.Count > 0 Then
                    Frm_Main.RadRibbonBarGroup_Edit.Enabled = True
                    colindex = Frm_Main.RadGridView_GC_PL.SelectedCells(0).ColumnInfo.Index
                    rowindex = Frm_Main.RadGridView_GC_PL.SelectedCells(0).RowInfo.Index
                    If colindex > 2 Then
                        Frm_Main.RadRibbonBarGroup_SoundOptions.Enabled = True
                    Else
                        Frm_Main.RadRibbonBarGroup_SoundOptions.Enabled = False
                    End If
                End If
            End If
        End If

        ' Mirrors the Game Commentary branches but reads the S.A grids and the Files_SA_ settings.
        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Stadium Announcer" Then

            If Frm_Main.RadPageView_SA.SelectedPage.Text = "Teams" Then

                Frm_Main.RadRibbonBarGroup_Edit.Enabled = False
                Frm_Main.RadRibbonBarGroup_SoundOptions.Enabled = False
                My.Settings.CurrentAdxSlot = 0

                If My.Settings.Files_SA_TM = "" Then
                    Frm_Main.RadButtonElement_Save.Enabled = False
                Else
                    Frm_Main.RadButtonElement_Save.Enabled = True
                End If

                Frm_Main.RadRibbonBarGroup_File.Text = "S.A Teams File"
                Frm_Main.RadRibbonBarGroup_Edit.Text = "Edit S.A Teams"
                Frm_Main.RadRibbonBarGroup_SoundOptions.Text = "S.A Teams Sound Option"

                If Frm_Main.RadGridView_SA_TM.SelectedCells.Count > 0 Then
                    Frm_Main.RadRibbonBarGroup_Edit.Enabled = True
                    Frm_Main.RadRibbonBarGroup_SoundOptions.Enabled = True
                    rowindex = Frm_Main.RadGridView_SA_TM.SelectedCells(0).RowInfo.Index
                    colindex = Frm_Main.RadGridView_SA_TM.SelectedCells(0).ColumnInfo.Index
                    If colindex > 2 Then
                        Frm_Main.RadRibbonBarGroup_SoundOptions.Enabled = True
                    Else
                        Frm_Main.RadRibbonBarGroup_SoundOptions.Enabled = False
                    End If
                End If
            End If

            If Frm_Main.RadPageView_SA.SelectedPage.Text = "Players" Then

                Frm_Main.RadRibbonBarGroup_Edit.Enabled = False
                Frm_Main.RadRibbonBarGroup_SoundOptions.Enabled = False
                My.Settings.CurrentAdxSlot = 0

                If My.Settings.Files_SA_PL = "" Then
                    Frm_Main.RadButtonElement_Save.Enabled = False
                Else
                    Frm_Main.RadButtonElement_Save.Enabled = True
                End If

                Frm_Main.RadRibbonBarGroup_File.Text = "S.A Players File"
                Frm_Main.RadRibbonBarGroup_Edit.Text = "Edit S.A Players"
                Frm_Main.RadRibbonBarGroup_SoundOptions.Text = "S.A Players Sound Option"

                If Frm_Main.RadGridView_SA_PL.SelectedCells.Count > 0 Then
                    Frm_Main.RadRibbonBarGroup_Edit.Enabled = True
                    colindex = Frm_Main.RadGridView_SA_PL.SelectedCells(0).ColumnInfo.Index
                    rowindex = Frm_Main.RadGridView_SA_PL.SelectedCells(0).RowInfo.Index
                    If colindex > 2 Then
                        Frm_Main.RadRibbonBarGroup_SoundOptions.Enabled = True
                    Else
                        Frm_Main.RadRibbonBarGroup_SoundOptions.Enabled = False
                    End If
                End If
            End If
        End If

        ' Chants has no sub-pages, so its grid and setting are checked directly.
        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Chants" Then

            My.Settings.CurrentAdxSlot = 0
            Frm_Main.RadRibbonBarGroup_Edit.Enabled = False
            Frm_Main.RadRibbonBarGroup_SoundOptions.Enabled = False

            If My.Settings.Files_Ch = "" Then
                Frm_Main.RadButtonElement_Save.Enabled = False
            Else
                Frm_Main.RadButtonElement_Save.Enabled = True
            End If

            Frm_Main.RadRibbonBarGroup_File.Text = "Chants File"
            Frm_Main.RadRibbonBarGroup_Edit.Text = "Edit Chants"
            Frm_Main.RadRibbonBarGroup_SoundOptions.Text = "Chants Sound Option"

            If Frm_Main.RadGridView_C.SelectedCells.Count > 0 Then
                Frm_Main.RadRibbonBarGroup_Edit.Enabled = True
                rowindex = Frm_Main.RadGridView_C.SelectedCells(0).RowInfo.Index
                colindex = Frm_Main.RadGridView_C.SelectedCells(0).ColumnInfo.Index

                ' Enables Sound Options for columns 2 to 38 except column 20. For example, column
                ' 2 or 38 enables it, while columns 1, 20 and 39 disable it.
                If colindex > 1 And colindex <> 20 And colindex < 39 Then
                    Frm_Main.RadRibbonBarGroup_SoundOptions.Enabled = True
                Else
                    Frm_Main.RadRibbonBarGroup_SoundOptions.Enabled = False
                End If
            End If

        End If

    End Sub

    ''' <summary>
    ''' Routes to the open routine for the selected page and matches page texts exactly, so an
    ''' unmatched text opens nothing. No file name is passed, so each routine shows the file dialog.
    ''' </summary>
    Sub Open()

        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Game Commentary" Then

            If Frm_Main.RadPageView_GC.SelectedPage.Text = "Teams" Then Open_GC_TM()
            If Frm_Main.RadPageView_GC.SelectedPage.Text = "Players" Then Open_GC_PL()
        End If

        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Stadium Announcer" Then

            If Frm_Main.RadPageView_SA.SelectedPage.Text = "Teams" Then Open_SA_TM()
            If Frm_Main.RadPageView_SA.SelectedPage.Text = "Players" Then Open_SA_PL()

        End If

        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Chants" Then Open_Ch()


    End Sub

    ''' <summary>
    ''' Opens a G.C Teams file and fills its grid from the unpacked table: a UInt32 count, then one
    ''' 60-byte record per team (see Edit_ShowDialog). Without a file name the user picks one.
    ''' </summary>
    Sub Open_GC_TM(Optional ByVal FileName As String = Nothing)
        ' An empty result means the dialog was cancelled, and in that case the setting and the
        ' grid are left as they were.
        FileName = Open_File(FileName, tempFilename_GC_TM)
        If FileName = "" Then Exit Sub
        ' The path is stored before parsing, and this stored path is what enables Save in
        ' Tick_Main.
        My.Settings.Files_GC_TM = FileName

        ' As in GC_TM_Add, Loading keeps GC_TM_DirectApply from writing while the rows are filled.
        My.Settings.Loading = True
        ' Clearing first means that reopening a file replaces the rows instead of appending to
        ' them.
        Frm_Main.RadGridView_GC_TM.Rows.Clear()
        Dim Br_gc_tm_file As New System.IO.BinaryReader(System.IO.File.OpenRead(Edit.temp_gc_teams_file))
        ' A count of zero leaves the grid empty, and a count above Integer.MaxValue makes CInt
        ' throw.
        Dim Team_Count As UInteger = Br_gc_tm_file.ReadUInt32
        For Team_Index As Integer = 0 To CInt(Team_Count) - 1
            ' Records start after the 4-byte count, so team 2 starts at 2 * 60 + 4 = 124. Each
            ' record read consumes 2 + 2 + 13 * 4 = 56 bytes, and this seek skips the remaining 4
            ' bytes before the next record.
            Br_gc_tm_file.BaseStream.Seek(Team_Index * 60 + 4, System.IO.SeekOrigin.Begin)
            ' Each row holds a placeholder name, the UInt16 id, the type and 13 UInt32 values,
            ' giving 16 cells in the grid's column order.
            Dim Row As New List(Of Object) From {"Unknow!!!", Br_gc_tm_file.ReadUInt16}
            ' Any type value other than 1, including 0, is shown as National.
            Row.Add(If(Br_gc_tm_file.ReadUInt16 = 1, "Club", "National"))
            For Value As Integer = 1 To 13
                Row.Add(Br_gc_tm_file.ReadUInt32)
            Next
            Frm_Main.RadGridView_GC_TM.Rows.Add(Row.ToArray)
        Next
        Br_gc_tm_file.Close()
        ' Runs on the filled grid together with the database team id and name list boxes, before
        ' Loading is cleared.
        Common.Get_TeamsOrPlayerNames(Frm_Main.RadGridView_GC_TM, Frm_Main.ListBox_Database_Teams_Id, Frm_Main.ListBox_Database_Teams_Names)
        My.Settings.Loading = False
    End Sub

    ' The other tables' record layouts are not known, so their files are only unpacked.
    Sub Open_GC_PL(Optional ByVal FileName As String = Nothing)
        FileName = Open_File(FileName, tempFilename_GC_PL)
        If Not FileName = "" Then My.Settings.Files_GC_PL = FileName
    End Sub

    Sub Open_SA_TM(Optional ByVal FileName As String = Nothing)
        FileName = Open_File(FileName, tempFilename_SA_TM)
        If Not FileName = "" Then My.Settings.Files_SA_TM = FileName
    End Sub

    Sub Open_SA_PL(Optional ByVal FileName As String = Nothing)
        FileName = Open_File(FileName, tempFilename_SA_PL)
        If Not FileName = "" Then My.Settings.Files_SA_PL = FileName
    End Sub

    Sub Open_Ch(Optional ByVal FileName As String = Nothing)
        FileName = Open_File(FileName, tempFilename_C)
        If Not FileName = "" Then My.Settings.Files_Ch = FileName
    End Sub

    ''' <summary>
    ''' Copies the game file into the temp folder and unpacks it to TempFolder, tempFilename and
    ''' ".u.upk\file_0". Returns the file's path, or "" when the user cancels the dialog.
    ''' </summary>
    Function Open_File(ByVal FileName As String, ByVal tempFilename As String) As String
        ' A caller-supplied path skips the dialog; only Nothing, not an empty string, opens it.
        If FileName Is Nothing Then
            Dim FileDialog As OpenFileDialog = New OpenFileDialog()
            FileDialog.Filter = "bin|*.bin|Allfiles|*.*"
            If Not FileDialog.ShowDialog() = DialogResult.OK Then Return ""
            FileName = FileDialog.FileName
        End If
        System.IO.Directory.CreateDirectory(TempFolder)
        ' Overwrite is True, so opening another file for the same table replaces the previous temp
        ' copy.
        System.IO.File.Copy(FileName, TempFolder & tempFilename, True)
        ' The decompressed output goes beside the copy with a .u suffix, and that .u file is the
        ' one that gets unpacked.
        Common.DecompressFile(TempFolder & tempFilename, TempFolder & tempFilename & ".u", True)
        Common.UnPackfile(TempFolder & tempFilename & ".u")
        ' Returns the original path, not the temp copy, so the settings keep pointing at the
        ' user's file.
        Return FileName
    End Function

End Module
