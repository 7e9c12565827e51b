' Loads stored settings into the form's text boxes and radio buttons when it opens, and writes
' them back to My.Settings only when OK is clicked. Browse buttons fill the text boxes from folder
' or file dialogs, clear buttons empty them, and info icons show help images in Frm_ShowPicture.
' After storing, OK frees the BASS sound library, deletes the temporary sound folder, then reloads
' data and the team list on Frm_Main. The database path holds a .bin file for type 1 and a folder
' for type 2.
Imports System.IO
Imports Un4seen.Bass
Public Class Frm_Settings

    ''' <summary>
    ''' Closes without touching My.Settings, so every edit made in the controls is dropped.
    ''' </summary>
    Private Sub RadButton_Settings_Cancel_Click(sender As Object, e As EventArgs) Handles RadButton_Settings_Cancel.Click
        Me.Close()
    End Sub

    Private Sub RadButton_Settings_Ok_Click(sender As Object, e As EventArgs) Handles RadButton_Settings_Ok.Click

        My.Settings.Settings_GF_img = RadTextBox_GF_img.Text
        My.Settings.Settings_KF_img = RadTextBox_KF_img.Text
        My.Settings.Settings_Com_img = RadTextBox_GF_ComFile.Text

        ' An empty commentary path leaves Settings_ComName at its earlier value, even though
        ' Settings_Com_img above is set to the empty text.
        If Not RadTextBox_GF_ComFile.Text = "" Then
            Dim name As String = RadTextBox_GF_ComFile.Text
            ' This keeps only the file name, after the last \ or /. For example, "C:\x\dt00_x.img"
            ' gives "dt00_x.img". With neither, LastIndexOfAny returns -1, so the whole text is kept.
            My.Settings.Settings_ComName = name.Substring(name.LastIndexOfAny({"\"c, "/"c}) + 1)
        End If

        ' If neither database radio button is checked, Settings_DB_Type keeps its earlier value;
        ' the sound groups below behave the same way.
        If RadRadioButton_Settings_Database_edit.IsChecked = True Then
            My.Settings.Settings_DB_Type = 1
        End If

        If RadRadioButton_Settings_Database_dt0f.IsChecked = True Then
            My.Settings.Settings_DB_Type = 2
        End If

        My.Settings.Settings_DB_Path = RadTextBox_Database.Text

        If RadRadioButton_Settings_Preview_0.IsChecked = True Then
            My.Settings.Settings_Sound_Preview = 0
        End If
        If RadRadioButton_Settings_Preview_1.IsChecked = True Then
            My.Settings.Settings_Sound_Preview = 1
        End If

        If RadRadioButton_Settings_Import_0.IsChecked = True Then
            My.Settings.Settings_Sound_Import = 0
        End If
        If RadRadioButton_Settings_Import_1.IsChecked = True Then
            My.Settings.Settings_Sound_Import = 1
        End If

        If RadRadioButton_Settings_Export_0.IsChecked = True Then
            My.Settings.Settings_Sound_Export = 0
        End If
        If RadRadioButton_Settings_Export_1.IsChecked = True Then
            My.Settings.Settings_Sound_Export = 1
        End If

        ' The sound library is released before Binaries\temp\sound is removed, and both happen
        ' only after every setting has been stored.
        Bass.BASS_StreamFree(0)
        Bass.BASS_Free()

        ' The relative path resolves against the current working directory, and the True argument
        ' deletes the folder's contents recursively.
        If Directory.Exists("Binaries\temp\sound") = True Then
            Directory.Delete("Binaries\temp\sound", True)
        End If

        ' These run after the new values are stored, and the team lists are filled into controls
        ' on Frm_Main rather than on this form.
        GetData()

        Get_TeamsOrPlayerNames(Frm_Main.RadGridView_GC_TM, Frm_Main.ListBox_Database_Teams_Id, Frm_Main.ListBox_Database_Teams_Names)

        Me.Close()
    End Sub

    ''' <summary>
    ''' An empty result from SelectFolder leaves the current text unchanged, so cancelling the
    ''' picker does not wipe a path.
    ''' </summary>
    Private Sub RadButton_Settings_GS_Click(sender As Object, e As EventArgs) Handles RadButton_Settings_GS.Click
        Dim PathDir As String = SelectFolder()
        If Not PathDir = "" Then
            RadTextBox_GF_img.Text = PathDir
        End If
    End Sub

    Private Sub RadButton_Settings_KS_Click(sender As Object, e As EventArgs) Handles RadButton_Settings_KS.Click
        Dim PathDir As String = SelectFolder()
        If Not PathDir = "" Then
            RadTextBox_KF_img.Text = PathDir
        End If
    End Sub

    Private Sub RadButton_Settings_Commentary_Click(sender As Object, e As EventArgs) Handles RadButton_Settings_Commentary.Click

        Dim FileDialog As OpenFileDialog = New OpenFileDialog()
        FileDialog.Filter = "img|*.img|Allfiles|*.*"

        If (FileDialog.ShowDialog() = DialogResult.OK) Then

            RadTextBox_GF_ComFile.Text = FileDialog.FileName()

        End If

    End Sub

    ''' <summary>
    ''' The database type must be chosen first. Edit opens a .bin file dialog, dt0f opens a folder
    ''' picker, and with neither checked the button does nothing.
    ''' </summary>
    Private Sub RadButton_Settings_Database_Click(sender As Object, e As EventArgs) Handles RadButton_Settings_Database.Click

        If RadRadioButton_Settings_Database_edit.IsChecked = True Then

            Dim FileDialog As OpenFileDialog = New OpenFileDialog()
            FileDialog.Filter = "bin|*.bin|Allfiles|*.*"

            If (FileDialog.ShowDialog() = DialogResult.OK) Then
                RadTextBox_Database.Text = FileDialog.FileName()
            End If

        End If

        If RadRadioButton_Settings_Database_dt0f.IsChecked = True Then

            Dim PathDir As String = SelectFolder()

            If Not PathDir = "" Then
                RadTextBox_Database.Text = PathDir
            End If

        End If

    End Sub

    ''' <summary>
    ''' Mirrors the OK handler. A stored value outside 1–2 or 0–1 leaves that group unchecked, which
    ''' OK then keeps unchanged. Radio buttons are set before the path text, so a clear fired by
    ''' their toggle handlers during loading is overwritten by the stored path.
    ''' </summary>
    Private Sub Frm_Settings_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        RadTextBox_GF_img.Text = My.Settings.Settings_GF_img
        RadTextBox_KF_img.Text = My.Settings.Settings_KF_img
        RadTextBox_GF_ComFile.Text = My.Settings.Settings_Com_img

        If My.Settings.Settings_DB_Type = 1 Then
            RadRadioButton_Settings_Database_edit.IsChecked = True
        End If

        If My.Settings.Settings_DB_Type = 2 Then
            RadRadioButton_Settings_Database_dt0f.IsChecked = True
        End If

        RadTextBox_Database.Text = My.Settings.Settings_DB_Path

        If My.Settings.Settings_Sound_Preview = 0 Then
            RadRadioButton_Settings_Preview_0.IsChecked = True
        End If

        If My.Settings.Settings_Sound_Preview = 1 Then
            RadRadioButton_Settings_Preview_1.IsChecked = True
        End If

        If My.Settings.Settings_Sound_Import = 0 Then
            RadRadioButton_Settings_Import_0.IsChecked = True
        End If

        If My.Settings.Settings_Sound_Import = 1 Then
            RadRadioButton_Settings_Import_1.IsChecked = True
        End If

        If My.Settings.Settings_Sound_Export = 0 Then
            RadRadioButton_Settings_Export_0.IsChecked = True
        End If

        If My.Settings.Settings_Sound_Export = 1 Then
            RadRadioButton_Settings_Export_1.IsChecked = True
        End If
    End Sub

    ''' <summary>
    ''' Runs on both checking and unchecking, and tests the saved type rather than the current
    ''' selection. For example, with saved type 2, switching to edit clears the path, and switching
    ''' back to dt0f clears it again when edit unchecks.
    ''' </summary>
    Private Sub RadRadioButton_Settings_Database_edit_ToggleStateChanged(sender As Object, args As Telerik.WinControls.UI.StateChangedEventArgs) Handles RadRadioButton_Settings_Database_edit.ToggleStateChanged
        If My.Settings.Settings_DB_Type = 2 Then
            RadTextBox_Database.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' The same rule as above with the types swapped: with saved type 1, any toggle of this button
    ''' clears the path.
    ''' </summary>
    Private Sub RadRadioButton_Settings_Database_dt0f_ToggleStateChanged(sender As Object, args As Telerik.WinControls.UI.StateChangedEventArgs) Handles RadRadioButton_Settings_Database_dt0f.ToggleStateChanged
        If My.Settings.Settings_DB_Type = 1 Then
            RadTextBox_Database.Text = ""
        End If
    End Sub

    ''' <summary>
    ''' The cleared text is only stored when OK is clicked, where it is saved as an empty string.
    ''' </summary>
    Private Sub RadButton_Settings_Close__GF_img_Click(sender As Object, e As EventArgs) Handles RadButton_Settings_Close__GF_img.Click
        RadTextBox_GF_img.Text = ""
    End Sub

    Private Sub RadButton_Settings_Close_KF_img_Click(sender As Object, e As EventArgs) Handles RadButton_Settings_Close_KF_img.Click
        RadTextBox_KF_img.Text = ""
    End Sub

    Private Sub RadButton_Settings_Close_CommentaryFile_Click(sender As Object, e As EventArgs) Handles RadButton_Settings_Close_CommentaryFile.Click
        RadTextBox_GF_ComFile.Text = ""
    End Sub

    Private Sub RadButton_Settings_Close_Database_Click(sender As Object, e As EventArgs) Handles RadButton_Settings_Close_Database.Click
        RadTextBox_Database.Text = ""
    End Sub

    Private Sub PictureBox_Settings_Info_GF_img_Click(sender As Object, e As EventArgs) Handles PictureBox_Settings_Info_GF_img.Click
        ' The image path is relative to the working directory, and Image.FromFile throws if the
        ' file is missing. The picture form is shown modally, so this form waits until it closes.
        Frm_ShowPicture.PictureBox1.Image = Global.System.Drawing.Image.FromFile("Binaries\docs\Settings_Info_01.jpg")
        Frm_ShowPicture.ShowDialog()
    End Sub

    Private Sub PictureBox_Settings_Info_KF_img_Click(sender As Object, e As EventArgs) Handles PictureBox_Settings_Info_KF_img.Click
        Frm_ShowPicture.PictureBox1.Image = Global.System.Drawing.Image.FromFile("Binaries\docs\Settings_Info_02.jpg")
        Frm_ShowPicture.ShowDialog()
    End Sub

    Private Sub PictureBox_Settings_Info_GF_Commimg_Click(sender As Object, e As EventArgs) Handles PictureBox_Settings_Info_GF_Commimg.Click
        Frm_ShowPicture.PictureBox1.Image = Global.System.Drawing.Image.FromFile("Binaries\docs\Settings_Info_03.jpg")
        Frm_ShowPicture.ShowDialog()
    End Sub
End Class
