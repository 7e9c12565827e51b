''' <summary>
''' Routes preview, export and import requests from the main form's selected tab and grid cell to
''' commentary sound files kept in an img file or a kitserver folder. Each request takes its slot
''' number from the first selected cell of the active grid, and only the Game Commentary Teams grid
''' goes on to further work. A preview rebuilds the temp sound folder, extracts the slot into it and
''' then plays it. An export copies the extracted file to a chosen .adx path, and an import writes a
''' chosen .adx into the kitserver folder under the slot's name. Paths and source choices all come
''' from My.Settings.
''' </summary>
Module Sound

    ''' <summary>
    ''' Tabs are matched by their caption text, so renaming a page in the designer stops its branch
    ''' from ever matching.
    ''' </summary>
    Public Sub PreviewSound()
        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Game Commentary" Then
            If Frm_Main.RadPageView_GC.SelectedPage.Text = "Teams" Then
                If Frm_Main.RadGridView_GC_TM.SelectedCells.Count > 0 Then
                    ' The cell value is converted to Integer implicitly, so a cell holding
                    ' non-numeric text throws here.
                    Dim Slot As Integer = Frm_Main.RadGridView_GC_TM.SelectedCells(0).Value
                    ' The slot is fetched into the freshly rebuilt temp sound folder before
                    ' PlaySound is called for that same slot.
                    Get_Sound_Slot_Comm(Slot)
                    Common.PlaySound(Slot)
                End If
            End If

            If Frm_Main.RadPageView_GC.SelectedPage.Text = "Players" Then
            End If
        End If

        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Stadium Announcer" Then
            Dim SlotTeam, SlotPlayer As Integer
            If Frm_Main.RadPageView_SA.SelectedPage.Text = "Teams" AndAlso Frm_Main.RadGridView_SA_TM.SelectedCells.Count > 0 Then
                SlotTeam = Frm_Main.RadGridView_SA_TM.SelectedCells(0).Value
            End If
            If Frm_Main.RadPageView_SA.SelectedPage.Text = "Players" AndAlso Frm_Main.RadGridView_SA_PL.SelectedCells.Count > 0 Then
                SlotPlayer = Frm_Main.RadGridView_SA_PL.SelectedCells(0).Value
            End If
        End If

        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Chants" Then
            Dim Slot As Integer
            If Frm_Main.RadGridView_C.SelectedCells.Count > 0 Then
                Slot = Frm_Main.RadGridView_C.SelectedCells(0).Value
            End If
        End If

    End Sub

    Public Sub ExportSound()
        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Game Commentary" Then
            If Frm_Main.RadPageView_GC.SelectedPage.Text = "Teams" Then
                If Frm_Main.RadGridView_GC_TM.SelectedCells.Count > 0 Then
                    Dim Slot As Integer = Frm_Main.RadGridView_GC_TM.SelectedCells(0).Value
                    Export_Comm(Slot)
                End If
            End If

            If Frm_Main.RadPageView_GC.SelectedPage.Text = "Players" Then
            End If
        End If

        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Stadium Announcer" Then
            Dim SlotTeam, SlotPlayer As Integer
            If Frm_Main.RadPageView_SA.SelectedPage.Text = "Teams" AndAlso Frm_Main.RadGridView_SA_TM.SelectedCells.Count > 0 Then
                SlotTeam = Frm_Main.RadGridView_SA_TM.SelectedCells(0).Value
            End If
            If Frm_Main.RadPageView_SA.SelectedPage.Text = "Players" AndAlso Frm_Main.RadGridView_SA_PL.SelectedCells.Count > 0 Then
                SlotPlayer = Frm_Main.RadGridView_SA_PL.SelectedCells(0).Value
            End If
        End If

        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Chants" Then
            Dim Slot As Integer
            If Frm_Main.RadGridView_C.SelectedCells.Count > 0 Then
                Slot = Frm_Main.RadGridView_C.SelectedCells(0).Value
            End If
        End If

    End Sub

    Public Sub ImportSound()
        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Game Commentary" Then
            If Frm_Main.RadPageView_GC.SelectedPage.Text = "Teams" Then
                If Frm_Main.RadGridView_GC_TM.SelectedCells.Count > 0 Then
                    Dim Slot As Integer = Frm_Main.RadGridView_GC_TM.SelectedCells(0).Value
                    Import_Comm(Slot)
                End If
            End If

            If Frm_Main.RadPageView_GC.SelectedPage.Text = "Players" Then
            End If
        End If

        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Stadium Announcer" Then
            Dim SlotTeam, SlotPlayer As Integer
            If Frm_Main.RadPageView_SA.SelectedPage.Text = "Teams" AndAlso Frm_Main.RadGridView_SA_TM.SelectedCells.Count > 0 Then
                SlotTeam = Frm_Main.RadGridView_SA_TM.SelectedCells(0).Value
            End If
            If Frm_Main.RadPageView_SA.SelectedPage.Text = "Players" AndAlso Frm_Main.RadGridView_SA_PL.SelectedCells.Count > 0 Then
                SlotPlayer = Frm_Main.RadGridView_SA_PL.SelectedCells(0).Value
            End If
        End If

        If Frm_Main.RadPageView_Main.SelectedPage.Text = "Chants" Then
            Dim Slot As Integer
            If Frm_Main.RadGridView_C.SelectedCells.Count > 0 Then
                Slot = Frm_Main.RadGridView_C.SelectedCells(0).Value
            End If
        End If

    End Sub

    ''' <summary>
    ''' Empties the temp sound folder and fills it with one slot's sound. The file is taken from the
    ''' img when that setting is set, and also from the kitserver folder when Settings_Sound_Preview
    ''' is 0.
    ''' </summary>
    Public Sub Get_Sound_Slot_Comm(ByVal Slot As Integer)
        Dim ImgPath As String = My.Settings.Settings_Com_img
        Dim KServerPath As String = My.Settings.Settings_KF_img & "\" & My.Settings.Settings_ComName
        Try
            ' BASS is released before the folder is deleted, since a stream still open on a file
            ' there could block the delete. Any failure in this block is swallowed, so the old
            ' folder may survive.
            Un4seen.Bass.Bass.BASS_StreamFree(0) : Un4seen.Bass.Bass.BASS_Free()
            If System.IO.Directory.Exists(SoundMaster.TempFolder & "sound") Then
                System.IO.Directory.Delete(SoundMaster.TempFolder & "sound", True)
            End If
            System.IO.Directory.CreateDirectory(SoundMaster.TempFolder & "sound")
        Catch ex As Exception
        End Try

        ' An empty img setting skips img extraction entirely.
        If Not ImgPath = "" Then Common.ExportbinFromImg(ImgPath, "\sound\soundtemp", Slot)
        ' When Settings_Sound_Preview is 0 and a kitserver folder is set, the kitserver copy runs
        ' after the img extraction into the same sound folder. Any other setting value adds
        ' nothing.
        If My.Settings.Settings_Sound_Preview = 0 Then
            If Not My.Settings.Settings_KF_img = "" Then Common.CopybinFromKitserver(KServerPath, "soundtemp", "\sound\", Slot)
        Else
        End If
    End Sub

#Region "Sound_Export"
    ''' <summary>
    ''' Fills a user-chosen .adx file from the img and then from the kitserver folder. When both
    ''' sources are configured and Settings_Sound_Export is 0, the kitserver copy overwrites the img
    ''' copy.
    ''' </summary>
    Public Sub Export_Comm(ByVal Slot As Integer)
        Dim Export_Dialog As New SaveFileDialog
        Export_Dialog.FileName = "unnamed_" & Slot
        Export_Dialog.Filter = "Adx|*.adx"
        If Export_Dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim ExportPath As String = Export_Dialog.FileName
            If Not System.IO.File.Exists(ExportPath) Then
                ' Makes an empty file so the chosen path exists even when no source is configured,
                ' in which case it stays empty. Close releases the handle before File.Copy
                ' overwrites the file.
                System.IO.File.Create(ExportPath).Close()
            End If

            Dim ImgPath As String = My.Settings.Settings_Com_img
            Dim KServerPath As String = My.Settings.Settings_KF_img & "\" & My.Settings.Settings_ComName
            If Not ImgPath = "" Then
                ' Only a preview makes the sound folder otherwise, and ExportbinFromImg needs it.
                System.IO.Directory.CreateDirectory(SoundMaster.TempFolder & "sound")
                Common.ExportbinFromImg(ImgPath, "\sound\soundtemp", Slot)
                ' Reads from the relative path Binaries\temp\sound, so the result depends on the
                ' working directory. For slot 5 the source file is soundtemp_U_5.
                System.IO.File.Copy("Binaries\temp\sound\soundtemp_U_" & Slot, ExportPath, True)
            End If

            If My.Settings.Settings_Sound_Export = 0 Then
                If Not My.Settings.Settings_KF_img = "" Then
                    Common.CopybinFromKitserver(KServerPath, "soundtemp", "\sound\", Slot)
                    System.IO.File.Copy("Binaries\temp\sound\soundtemp_U_" & Slot, ExportPath, True)
                End If
            Else
            End If
        End If
    End Sub
#End Region

#Region "Sound_Import"
    ''' <summary>
    ''' Copies a chosen .adx into the kitserver folder as unnamed_&lt;Slot&gt;.adx, for example
    ''' unnamed_7.adx for slot 7. Nothing happens when the kitserver setting is empty, and the img
    ''' itself is never written.
    ''' </summary>
    Public Sub Import_Comm(ByVal Slot As Integer)
        Dim Import_Dialog As New OpenFileDialog
        Import_Dialog.FileName = "unnamed_" & Slot
        Import_Dialog.Filter = "Adx|*.adx"
        If Import_Dialog.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim ImportPath As String = Import_Dialog.FileName

            Dim ImgPath As String = My.Settings.Settings_Com_img
            Dim KServerPath As String = My.Settings.Settings_KF_img & "\" & My.Settings.Settings_ComName
            If Not My.Settings.Settings_KF_img = "" Then
                ' Slot numbers come from each file name (see Common.TryGetFileSlot). A name with no
                ' slot number is passed over.
                ' The img's folder in the kitserver folder is made by the first import into it.
                System.IO.Directory.CreateDirectory(KServerPath)
                ' Every existing file mapped to this slot is deleted before the copy, so the new
                ' file is the slot's only entry. If neither copy below runs, the slot is left with
                ' no file at all.
                Dim files As String() = System.IO.Directory.GetFiles(KServerPath)
                For Each file In files
                    Dim FileSlot As Integer
                    If Not Common.TryGetFileSlot(file, FileSlot) Then Continue For
                    If FileSlot = Slot Then
                        System.IO.File.Delete(file)
                    End If
                Next
                If Not ImgPath = "" Then
                    ' This copy runs only when an img is also configured.
                    System.IO.File.Copy(ImportPath, KServerPath & "\unnamed_" & Slot & ".adx", True)
                End If

                ' With Settings_Sound_Import at 0, the copy is made whether or not an img is set.
                ' Overwrite True lets this second copy replace the first one.
                If My.Settings.Settings_Sound_Import = 0 Then
                    If Not KServerPath = "" Then
                        System.IO.File.Copy(ImportPath, KServerPath & "\unnamed_" & Slot & ".adx", True)
                    End If
                Else
                End If
            End If
        End If
    End Sub
#End Region

End Module
