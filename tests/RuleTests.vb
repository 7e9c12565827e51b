Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports Telerik.WinControls.UI
Imports Xunit
Imports App = PES_2013_Sound_Master_v2

''' <summary>The rules, branches and error paths that the jobs rest on.</summary>
Public Class RuleTests
    Inherits AppTest

    <Fact>
    Public Sub PackAndCompressLayOutWhatUnpackAndDecompressRead()
        Dim Table As Byte() = Team(7, 1, 5).Concat(Team(8, 0)).ToArray()
        File.WriteAllBytes("table", Table)
        App.Edit.GC_TM_Pack("table", "table.pck")
        Dim Packed As Byte() = File.ReadAllBytes("table.pck")
        Assert.Equal({1, 8, 32, Table.Length}, {0, 4, 8, 12}.Select(Function(At) BitConverter.ToInt32(Packed, At)))
        Assert.Equal(Table, Packed.Skip(32))
        App.Common.CompressFile("table.pck", "table.bin")
        Dim Game As Byte() = File.ReadAllBytes("table.bin")
        Assert.Equal("WESYS", Text.Encoding.ASCII.GetString(Game, 3, 5))
        Assert.Equal({Game.Length - 16, Packed.Length}, {BitConverter.ToInt32(Game, 8), BitConverter.ToInt32(Game, 12)})
        App.Common.DecompressFile("table.bin", "table.u", False)
        Assert.Equal(Packed, File.ReadAllBytes("table.u"))
        App.Common.UnPackfile("table.u")
        Assert.Equal(Table, File.ReadAllBytes("table.u.upk/file_0"))
        Assert.False(File.Exists("table.u"))
        ' Data that does not compress leaves no run of zeros to find its end by.
        Dim Noise(999) As Byte
        Call New Random(1).NextBytes(Noise)
        File.WriteAllBytes("noise", Noise)
        App.Common.CompressFile("noise", "noise.bin")
        App.Common.DecompressFile("noise.bin", "noise.u", False)
        Assert.Equal(Noise, File.ReadAllBytes("noise.u"))
    End Sub

    <Fact>
    Public Sub OpeningAgainReplacesTheRows()
        App.SoundMaster.Open_GC_TM(TeamsFile())
        App.SoundMaster.Open_GC_TM(GameFile("other.bin", {Team(40, 1)}))
        Assert.Equal(1, Main.RadGridView_GC_TM.Rows.Count)
        Assert.Equal({"Unknow!!!", "40", "Club"}, RowTexts(Main.RadGridView_GC_TM, 0).Take(3))
    End Sub

    <Fact>
    Public Sub KitserverFilesAreMatchedBySlotNumberWhateverTheirName()
        Dim Folder As String = Kitserver()
        File.WriteAllBytes(Path.Combine(Folder, "voice_12.adx"), {1})
        File.WriteAllBytes(Path.Combine(Folder, "unnamed_120.adx"), {2, 2})
        File.WriteAllBytes(Path.Combine(Folder, "unnamed_1.adx"), {3, 3, 3})
        App.Common.CopybinFromKitserver(Folder, "soundtemp", "\sound\", 12)
        Assert.Equal({1}, File.ReadAllBytes("Binaries/temp/sound/soundtemp_U_12"))
        Settings.Settings_Com_img = ImgFile(12, {4})
        File.WriteAllBytes("new.adx", {9})
        AnswerFileDialog(Path.GetFullPath("new.adx"))
        App.Sound.Import_Comm(12)
        Assert.Equal({"unnamed_1.adx", "unnamed_12.adx", "unnamed_120.adx"}, Directory.GetFiles(Folder).Select(Function(F) Path.GetFileName(F)).OrderBy(Function(F) F))
    End Sub

    <Fact>
    Public Sub PreviewTakesTheKitserverCopyOnlyWhenThatOptionIsOn()
        File.WriteAllBytes(Path.Combine(Kitserver(), "unnamed_12.adx"), {1, 2, 3})
        Settings.Settings_Com_img = ImgFile(12, New Byte(9) {})
        App.Sound.Get_Sound_Slot_Comm(12)
        Assert.Contains("(3 bytes)", Output(Sub() App.Common.PlaySound(12)))
        Settings.Settings_Sound_Preview = 1
        App.Sound.Get_Sound_Slot_Comm(12)
        Assert.Contains("(10 bytes)", Output(Sub() App.Common.PlaySound(12)))
    End Sub

    <Fact>
    Public Sub ChantsSoundColumnsAreTwoToThirtyEightButTwenty()
        Dim Chants As RadGridView = Main.RadGridView_C
        For Column As Integer = 0 To 39
            Chants.MasterTemplate.Columns.Add(New GridViewTextBoxColumn())
        Next
        Chants.Rows.Add("1")
        ShowTab("Chants")
        Dim Enabled As New List(Of Integer)
        For Column As Integer = 0 To 39
            SelectCell(Chants, 0, Column)
            App.SoundMaster.Tick_Main()
            If Main.RadRibbonBarGroup_SoundOptions.Enabled Then Enabled.Add(Column)
        Next
        Assert.Equal(Enumerable.Range(2, 37).Where(Function(Column) Column <> 20), Enabled)
    End Sub

    <Fact>
    Public Sub Dt0fDatabaseWithAFileMissingSaysSoAndLoadsNothing()
        Settings.Settings_DB_Type = 2
        Settings.Settings_DB_Path = Dt0fFolder(1975, 1979, 1985)
        Refused(AddressOf App.Common.GetData)
        Assert.Equal(0, Main.ListBox_Database_Players_Id.Items.Count)
    End Sub

    <Fact>
    Public Sub SettingsClearedAndCancelledKeepWhatWasStored()
        Settings.Settings_KF_img = "/game/kitserver"
        Settings.Settings_DB_Type = 2
        Settings.Settings_DB_Path = "/game/dt0f"
        Dim Shown As String = Nothing
        Answer(Forms.Frm_Settings,
               Sub(Dialog)
                   Shown = Dialog.RadTextBox_Database.Text
                   Dialog.RadButton_Settings_Close_KF_img.PerformClick()
                   ' Switching the type while a dt0f folder is stored clears the path.
                   Dialog.RadRadioButton_Settings_Database_edit.IsChecked = True
                   Assert.Equal({"", ""}, {Dialog.RadTextBox_KF_img.Text, Dialog.RadTextBox_Database.Text})
                   Dialog.RadButton_Settings_Cancel.PerformClick()
               End Sub)
        Main.RadMenuItem_Settings.PerformClick()
        Assert.Equal("/game/dt0f", Shown)
        Assert.Equal({"/game/kitserver", "/game/dt0f"}, {Settings.Settings_KF_img, Settings.Settings_DB_Path})
        Assert.Equal(2, Settings.Settings_DB_Type)
    End Sub

End Class
