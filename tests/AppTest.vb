Imports System.IO
Imports System.Linq
Imports System.Windows.Forms
Imports Telerik.WinControls.UI
Imports Xunit
Imports App = PES_2013_Sound_Master_v2

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Each test runs in a new temporary folder (the program's paths are relative to the current
''' folder), with the settings at their defaults and a newly started main window.
''' </summary>
Public MustInherit Class AppTest
    Implements IDisposable

    Protected ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), "soundeditor-" & Guid.NewGuid().ToString("N"))
    Private ReadOnly Timers As New List(Of Timer)
    Private Failure As Exception

    Protected Sub New()
        Dim Docs As String = Path.Combine(Folder, "Binaries", "docs")
        Directory.CreateDirectory(Docs)
        For Each Picture In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Binaries", "docs"))
            File.Copy(Picture, Path.Combine(Docs, Path.GetFileName(Picture)))
        Next
        Environment.CurrentDirectory = Folder
        Settings.Reset()
        Main.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        For Each T In Timers
            T.Dispose()
        Next
        ' Every form goes, so the next test starts each one anew.
        For Each P In GetType(App.My.MyProject.MyForms).GetProperties()
            P.SetValue(Forms, Nothing)
        Next
        Environment.CurrentDirectory = Path.GetTempPath()
        Directory.Delete(Folder, True)
        If Failure IsNot Nothing Then Throw New Exception("A dialog's answer failed", Failure)
    End Sub

    Friend Shared ReadOnly Property Settings As App.My.MySettings
        Get
            Return App.My.MySettings.Default
        End Get
    End Property

    Friend Shared ReadOnly Property Forms As App.My.MyProject.MyForms
        Get
            Return App.My.MyProject.Forms
        End Get
    End Property

    Protected Shared ReadOnly Property Main As App.Frm_Main
        Get
            Return Forms.Frm_Main
        End Get
    End Property

    ''' <summary>Once the next modal loop shows the form that Find gives, runs Act on it.</summary>
    Protected Sub Answer(Find As Func(Of Form), Act As Action(Of Form))
        Dim Timer As New Timer With {.Interval = 50}
        Dim Ticks As Integer = 0
        Timers.Add(Timer)
        AddHandler Timer.Tick,
            Sub()
                Ticks += 1
                Dim Shown As Form = Find()
                If Shown IsNot Nothing AndAlso Shown.Visible Then
                    Timer.Stop()
                    Try
                        Act(Shown)
                    Catch ex As Exception
                        Failure = ex
                        Shown.Close()
                    End Try
                ElseIf Ticks > 400 Then
                    Timer.Stop()
                    Failure = New TimeoutException("The dialog never showed")
                    If Form.ActiveForm IsNot Nothing AndAlso Form.ActiveForm IsNot Main Then Form.ActiveForm.Close()
                End If
            End Sub
        Timer.Start()
    End Sub

    Protected Sub Answer(Of T As Form)(Dialog As T, Act As Action(Of T))
        Answer(Function() Dialog, Sub(Shown) Act(Dialog))
    End Sub

    ''' <summary>The open form of that type name (Mono's message and file dialogs have no public type).</summary>
    Protected Shared Function Opened(TypeName As String) As Form
        Return Application.OpenForms.Cast(Of Form)().LastOrDefault(Function(F) F.GetType().Name = TypeName)
    End Function

    ''' <summary>Runs Act, which must show an error message, and answers that message.</summary>
    Protected Sub Refused(Act As Action)
        Dim Caption As String = Nothing
        Answer(Function() Opened("MessageBoxForm"),
               Sub(Box)
                   Caption = Box.Text
                   Box.Close()
               End Sub)
        Act()
        Assert.Equal("Error", Caption)
    End Sub

    ''' <summary>Answers the next file dialog with FileName, as a user typing it would.</summary>
    Protected Sub AnswerFileDialog(FileName As String)
        Answer(Function() Opened("DialogForm"),
               Sub(Dialog)
                   Controls(Dialog).OfType(Of ComboBox)().First(Function(C) C.DropDownStyle = ComboBoxStyle.DropDown).Text = FileName
                   Controls(Dialog).OfType(Of Button)().First(Function(B) B.Text = "Open" OrElse B.Text = "Save").PerformClick()
               End Sub)
    End Sub

    Protected Shared Function Controls(Parent As Control) As IEnumerable(Of Control)
        Return Parent.Controls.Cast(Of Control)().SelectMany(Function(C) {C}.Concat(Controls(C)))
    End Function

    Protected Shared Sub Click(Target As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Target, {EventArgs.Empty})
    End Sub

    Protected Shared Function View(Grid As RadGridView) As DataGridView
        Return CType(Grid.Controls(0), DataGridView)
    End Function

    ''' <summary>Selects a cell as a user's click would.</summary>
    Protected Shared Sub SelectCell(Grid As RadGridView, Row As Integer, Column As Integer)
        View(Grid).CurrentCell = View(Grid).Rows(Row).Cells(Column)
    End Sub

    ''' <summary>Shows a tab: its caption in the main page view, then in its inner one.</summary>
    Protected Shared Sub ShowTab(Caption As String, Optional Inner As String = Nothing)
        Main.RadPageView_Main.SelectedPage = Main.RadPageView_Main.TabPages.Cast(Of RadPageViewPage)().First(Function(P) P.Text = Caption)
        If Inner Is Nothing Then Return
        Dim InnerView As RadPageView = Main.RadPageView_Main.SelectedPage.Controls.OfType(Of RadPageView)().First()
        InnerView.SelectedPage = InnerView.TabPages.Cast(Of RadPageViewPage)().First(Function(P) P.Text = Inner)
    End Sub

    ''' <summary>Lets the main window's timer run, as it does while the program waits for the user.</summary>
    Protected Shared Sub Idle()
        Dim Until As Date = Date.Now.AddMilliseconds(400)
        Do While Date.Now < Until
            Application.DoEvents()
            Threading.Thread.Sleep(10)
        Loop
    End Sub

    ''' <summary>A kitserver folder for the commentary img dt00_e.img, set in the settings.</summary>
    Protected Shared Function Kitserver() As String
        Directory.CreateDirectory("kitserver/dt00_e.img")
        Settings.Settings_KF_img = Path.GetFullPath("kitserver")
        Settings.Settings_ComName = "dt00_e.img"
        Return Path.GetFullPath("kitserver/dt00_e.img")
    End Function

    ''' <summary>Runs Action and returns what it wrote on standard output.</summary>
    Protected Shared Function Output(Action As Action) As String
        Dim Saved As TextWriter = Console.Out
        Dim Writer As New StringWriter
        Console.SetOut(Writer)
        Try
            Action()
        Finally
            Console.SetOut(Saved)
        End Try
        Return Writer.ToString()
    End Function

    ' ---- Game files, made the program's own way ----

    ''' <summary>One 60-byte G.C Teams record: UInt16 id, UInt16 type, thirteen UInt32 slots, four unused bytes.</summary>
    Protected Shared Function Team(Id As UShort, Type As UShort, ParamArray Slots() As UInteger) As Byte()
        Dim Record As New MemoryStream
        Dim Writer As New BinaryWriter(Record)
        Writer.Write(Id)
        Writer.Write(Type)
        For i As Integer = 0 To 12
            Writer.Write(If(i < Slots.Length, Slots(i), 0UI))
        Next
        Record.SetLength(60)
        Return Record.ToArray()
    End Function

    ''' <summary>Writes a table of records (count first when Counted) packed by GC_TM_Pack and compressed by CompressFile.</summary>
    Protected Shared Function GameFile(Name As String, Records As IEnumerable(Of Byte()), Optional Counted As Boolean = True) As String
        Dim Table As New MemoryStream
        If Counted Then Table.Write(BitConverter.GetBytes(CUInt(Records.Count)), 0, 4)
        For Each Record In Records
            Table.Write(Record, 0, Record.Length)
        Next
        Dim Raw As String = Path.GetFullPath(Name & ".raw")
        File.WriteAllBytes(Raw, Table.ToArray())
        App.Edit.GC_TM_Pack(Raw, Raw & ".pck")
        App.Common.CompressFile(Raw & ".pck", Path.GetFullPath(Name))
        Return Path.GetFullPath(Name)
    End Function

    ''' <summary>The three teams most tests open: ids 7 (National), 8 (Club) and 9.</summary>
    Protected Shared Function TeamsFile() As String
        Return GameFile("teams.bin", {Team(7, 0, 1, 2, 3, 4, 5, 6, 7, 8, 9, 10, 11, 12, 13), Team(8, 1, 21), Team(9, 0, 31)})
    End Function

    ''' <summary>The unpacked table the program edits, read back record by record.</summary>
    Protected Shared Function TempRecords() As List(Of Byte())
        Dim Table As Byte() = File.ReadAllBytes(App.Edit.temp_gc_teams_file.Replace("\", "/"))
        Dim Count As Integer = CInt(BitConverter.ToUInt32(Table, 0))
        Assert.Equal(4 + Count * 60, Table.Length)
        Return Enumerable.Range(0, Count).Select(Function(i) Table.Skip(4 + i * 60).Take(60).ToArray()).ToList()
    End Function

    Protected Shared Function RowTexts(Grid As RadGridView, Row As Integer) As String()
        Return Enumerable.Range(0, Grid.MasterTemplate.Columns.Count).Select(Function(c) CStr(Grid.Rows(Row).Cells(c).Value)).ToArray()
    End Function

    ''' <summary>A commentary img whose slot Slot holds Data (offset at Slot * 8 + 8, size at + 12).</summary>
    Protected Shared Function ImgFile(Slot As Integer, Data As Byte()) As String
        Dim Offset As Integer = Slot * 8 + 16
        Dim Img(Offset + Data.Length - 1) As Byte
        BitConverter.GetBytes(Offset).CopyTo(Img, Slot * 8 + 8)
        BitConverter.GetBytes(Data.Length).CopyTo(Img, Slot * 8 + 12)
        Data.CopyTo(Img, Offset)
        File.WriteAllBytes("dt00_e.img", Img)
        Return Path.GetFullPath("dt00_e.img")
    End Function

    ''' <summary>A fixed-size record with a zero-ended name at NameAt and an Int16 id at IdAt.</summary>
    Protected Shared Function Named(Size As Integer, NameAt As Integer, Name As String, IdAt As Integer, Id As Short) As Byte()
        Dim Record(Size - 1) As Byte
        Text.Encoding.ASCII.GetBytes(Name).CopyTo(Record, NameAt)
        BitConverter.GetBytes(Id).CopyTo(Record, IdAt)
        Return Record
    End Function

    Protected Shared Function Player(Id As Short, Name As String) As Byte()
        Return Named(228, 50, Name, 0, Id)
    End Function

    Protected Shared Function Club(Id As Short, Name As String) As Byte()
        Return Named(1460, 0, Name, 1444, Id)
    End Function

    ''' <summary>A dt0f folder with the database files that are named (1975 and 1985 players, 1979 and 1988 teams).</summary>
    Protected Shared Function Dt0fFolder(ParamArray Files() As Integer) As String
        Dim Folder As String = Path.GetFullPath("dt0f")
        Directory.CreateDirectory(Folder)
        Dim Tables As New Dictionary(Of Integer, Byte()()) From {
            {1975, {Player(101, "Alpha"), Player(102, "Beta")}}, {1979, {Club(7, "Brazil")}},
            {1985, {Player(103, "Gamma")}}, {1988, {Club(8, "Japan"), Club(9, "Chile")}}}
        For Each Number In Files
            File.Move(GameFile("unnamed_" & Number & ".bin", Tables(Number), False), Path.Combine(Folder, "unnamed_" & Number & ".bin"))
        Next
        Return Folder
    End Function

    Protected Shared Function Items(List As ListBox) As String()
        Return List.Items.Cast(Of Object)().Select(Function(Item) CStr(Item).TrimEnd(ChrW(0))).ToArray()
    End Function

End Class
