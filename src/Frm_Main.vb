''' <summary>
''' Main window: routes toolbar, menu, timer and grid events to the shared modules SoundMaster,
''' Edit, Sound and Common, and holds little logic of its own. On load it clears the temp folder,
''' registers the BASS audio library, loads data through Common.GetData and blanks five file-list
''' settings. The GC_TM grid's selection handler stores the selected row index in
''' My.Settings.GC_TM_rowindex. The cell-edit handler then passes that index to
''' Edit.GC_TM_DirectApply, so a selection must be recorded before an edit is applied. Closing waits
''' for Frm_Close, which reports its answer through My.Settings.Form_Close.
''' </summary>
Public Class Frm_Main

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        ' Each timer tick hands control to SoundMaster.Tick_Main.
        SoundMaster.Tick_Main()
    End Sub
    Private Sub RadButtonElement_solmetia_Click(sender As Object, e As EventArgs) Handles RadButtonElement_solmetia.Click
        System.Diagnostics.Process.Start("http://www.soundsite.example")
    End Sub

    Private Sub RadMenuItem_Settings_Click(sender As Object, e As EventArgs) Handles RadMenuItem_Settings.Click
        Frm_Settings.ShowDialog()
    End Sub

    ''' <summary>
    ''' Cdecl imports from a native library, not called in this file; neither returns a value, so
    ''' any result must come back through buf over length bytes.
    ''' </summary>
    <System.Runtime.InteropServices.DllImport("Binaries\dll\decrypt.dll", EntryPoint:="_decrypt", CallingConvention:=System.Runtime.InteropServices.CallingConvention.Cdecl)> _
    Public Shared Sub _decrypt(ByVal buf As Byte(), ByVal length As Integer)
    End Sub
    <System.Runtime.InteropServices.DllImport("Binaries\dll\decrypt.dll", EntryPoint:="_encrypt", CallingConvention:=System.Runtime.InteropServices.CallingConvention.Cdecl)> _
    Public Shared Sub _encrypt(ByVal buf As Byte(), ByVal length As Integer)
    End Sub

    Private Sub Frm_Main_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Deleting the temp folder recursively means each session starts without files left from a
        ' previous run; the same delete runs again after a confirmed close.
        If System.IO.Directory.Exists(SoundMaster.TempFolder) Then System.IO.Directory.Delete(SoundMaster.TempFolder, True)
        Un4seen.Bass.BassNet.Registration("registered.user@example.com", "YOUR_BASS_REGISTRATION_KEY")
        Common.GetData()
        ' These five settings are blanked on every load, so file lists saved by earlier sessions
        ' are discarded and start empty.
        My.Settings.Files_GC_TM = ""
        My.Settings.Files_GC_PL = ""
        My.Settings.Files_SA_TM = ""
        My.Settings.Files_SA_PL = ""
        My.Settings.Files_Ch = ""
    End Sub

    Private Sub RadButtonElement_Edit_Click(sender As Object, e As EventArgs) Handles RadButtonElement_Edit.Click
        Edit.Edit_ShowDialog()
    End Sub
    Private Sub RadButtonElement_Add_Click(sender As Object, e As EventArgs) Handles RadButtonElement_Add.Click
        Edit.Add_ShowDialog()
    End Sub
    Private Sub RadButtonElement_MAdd_Click(sender As Object, e As EventArgs) Handles RadButtonElement_MAdd.Click
        Edit.MAdd_ShowDialog()
    End Sub
    Private Sub RadButtonElement_Open_Click(sender As Object, e As EventArgs) Handles RadButtonElement_Open.Click
        SoundMaster.Open()
    End Sub
    Private Sub RadButtonElement_SoundPreview_Click(sender As Object, e As EventArgs) Handles RadButtonElement_SoundPreview.Click
        Sound.PreviewSound()
    End Sub
    Private Sub RadGridView_GC_TM_SelectionChanged(sender As Object, e As EventArgs) Handles RadGridView_GC_TM.SelectionChanged
        ' The index is only updated when at least one cell is selected, so clearing the selection
        ' keeps the previous index.
        If RadGridView_GC_TM.SelectedCells.Count > 0 Then My.Settings.GC_TM_rowindex = RadGridView_GC_TM.SelectedCells(0).RowInfo.Index
    End Sub
    Private Sub RadButtonElement_Delete_Click(sender As Object, e As EventArgs) Handles RadButtonElement_Delete.Click
        Edit.Delete()
    End Sub
    Private Sub RadGridView_GC_TM_CellValueChanged(sender As Object, e As Telerik.WinControls.UI.GridViewCellEventArgs) Handles RadGridView_GC_TM.CellValueChanged
        ' The change is applied to the row index last stored by the selection handler, not to e's
        ' row, so it relies on selection having been recorded first.
        Edit.GC_TM_DirectApply(My.Settings.GC_TM_rowindex)
    End Sub
    Private Sub RadGridView_GC_TM_UserDeletingRow(sender As Object, e As Telerik.WinControls.UI.GridViewRowCancelEventArgs) _
                                                                             Handles RadGridView_GC_TM.UserDeletingRow
        ' e.Cancel is left unset, so the grid's own row removal still proceeds after Edit.Delete
        ' runs.
        Edit.Delete()
    End Sub
    Private Sub RadGridView_GC_TM_RowsChanged(sender As Object, e As Telerik.WinControls.UI.GridViewCollectionChangedEventArgs) _
                                                                             Handles RadGridView_GC_TM.RowsChanged
    End Sub
    Private Sub RadButtonElement_Save_Click(sender As Object, e As EventArgs) Handles RadButtonElement_Save.Click
        Edit.GC_TM_Save()
    End Sub
    Private Sub RadButtonElement_SoundExport_Click(sender As Object, e As EventArgs) Handles RadButtonElement_SoundExport.Click
        Sound.ExportSound()
    End Sub
    Private Sub RadButtonElement_SoundImport_Click(sender As Object, e As EventArgs) Handles RadButtonElement_SoundImport.Click
        Sound.ImportSound()
    End Sub

    Private Sub RadMenuItem_FilesMap_Click(sender As Object, e As EventArgs) Handles RadMenuItem_FilesMap.Click
        Frm_FilesMap.ShowDialog()
    End Sub

    Private Sub Frm_Main_FormClosed(sender As Object, e As FormClosedEventArgs) Handles MyBase.FormClosed
    End Sub

    Private Sub Frm_Main_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        ' Resetting to 0 before showing the dialog means only a value that Frm_Close sets to
        ' non-zero allows closing; otherwise the close is cancelled and opacity is restored from
        ' the 0.92 dimming.
        My.Settings.Form_Close = 0
        Me.Opacity = 0.92
        Frm_Close.ShowDialog()
        If My.Settings.Form_Close = 0 Then
            e.Cancel = True
            Me.Opacity = 1.0
        Else
            ' On a confirmed close, BASS resources are freed before the temp folder is removed.
            Un4seen.Bass.Bass.BASS_StreamFree(0)
            Un4seen.Bass.Bass.BASS_Free()
            If System.IO.Directory.Exists(SoundMaster.TempFolder) Then System.IO.Directory.Delete(SoundMaster.TempFolder, True)
        End If
    End Sub

End Class
