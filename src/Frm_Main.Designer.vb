<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Main
    Inherits Telerik.WinControls.UI.RadRibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim GridViewTextBoxColumn1 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn2 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn3 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn4 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn5 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn6 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn7 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn8 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn9 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn10 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn11 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn12 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn13 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn14 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn15 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Dim GridViewTextBoxColumn16 As Telerik.WinControls.UI.GridViewTextBoxColumn = New Telerik.WinControls.UI.GridViewTextBoxColumn()
        Me.RadRibbonBar1 = New Telerik.WinControls.UI.RadRibbonBar()
        Me.RibbonTab1 = New Telerik.WinControls.UI.RibbonTab()
        Me.RadRibbonBarGroup_File = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadButtonElement_Open = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement_Save = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup_Edit = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadButtonElement_Add = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement_MAdd = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement_Delete = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement_Edit = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadRibbonBarGroup_SoundOptions = New Telerik.WinControls.UI.RadRibbonBarGroup()
        Me.RadButtonElement_SoundPreview = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement_SoundImport = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement_SoundExport = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadButtonElement_solmetia = New Telerik.WinControls.UI.RadButtonElement()
        Me.RadMenuItem_Settings = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadMenuItem_FilesMap = New Telerik.WinControls.UI.RadMenuItem()
        Me.RadPageView_Main = New Telerik.WinControls.UI.RadPageView()
        Me.RadPageViewPage1 = New Telerik.WinControls.UI.RadPageViewPage()
        Me.RadPageView_GC = New Telerik.WinControls.UI.RadPageView()
        Me.RadPageViewPage4 = New Telerik.WinControls.UI.RadPageViewPage()
        Me.RadGridView_GC_TM = New Telerik.WinControls.UI.RadGridView()
        Me.RadPageViewPage5 = New Telerik.WinControls.UI.RadPageViewPage()
        Me.RadGridView_GC_PL = New Telerik.WinControls.UI.RadGridView()
        Me.RadPageViewPage2 = New Telerik.WinControls.UI.RadPageViewPage()
        Me.RadPageView_SA = New Telerik.WinControls.UI.RadPageView()
        Me.RadPageViewPage6 = New Telerik.WinControls.UI.RadPageViewPage()
        Me.RadGridView_SA_TM = New Telerik.WinControls.UI.RadGridView()
        Me.RadPageViewPage7 = New Telerik.WinControls.UI.RadPageViewPage()
        Me.RadGridView_SA_PL = New Telerik.WinControls.UI.RadGridView()
        Me.RadPageViewPage3 = New Telerik.WinControls.UI.RadPageViewPage()
        Me.RadGridView_C = New Telerik.WinControls.UI.RadGridView()
        Me.ListBox_Database_Teams_Id = New System.Windows.Forms.ListBox()
        Me.ListBox_Database_Teams_Names = New System.Windows.Forms.ListBox()
        Me.ListBox_Database_Players_Id = New System.Windows.Forms.ListBox()
        Me.ListBox_Database_Players_Names = New System.Windows.Forms.ListBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.RadRibbonBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadPageView_Main, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPageView_Main.SuspendLayout()
        Me.RadPageViewPage1.SuspendLayout()
        CType(Me.RadPageView_GC, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPageView_GC.SuspendLayout()
        Me.RadPageViewPage4.SuspendLayout()
        CType(Me.RadGridView_GC_TM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView_GC_TM.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPageViewPage5.SuspendLayout()
        CType(Me.RadGridView_GC_PL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView_GC_PL.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPageViewPage2.SuspendLayout()
        CType(Me.RadPageView_SA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPageView_SA.SuspendLayout()
        Me.RadPageViewPage6.SuspendLayout()
        CType(Me.RadGridView_SA_TM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView_SA_TM.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPageViewPage7.SuspendLayout()
        CType(Me.RadGridView_SA_PL, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView_SA_PL.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPageViewPage3.SuspendLayout()
        CType(Me.RadGridView_C, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGridView_C.MasterTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadRibbonBar1
        '
        Me.RadRibbonBar1.CommandTabs.AddRange(New Telerik.WinControls.RadItem() {Me.RibbonTab1})
        Me.RadRibbonBar1.Location = New System.Drawing.Point(0, 0)
        Me.RadRibbonBar1.Name = "RadRibbonBar1"
        Me.RadRibbonBar1.Size = New System.Drawing.Size(1008, 160)
        Me.RadRibbonBar1.StartMenuItems.AddRange(New Telerik.WinControls.RadItem() {Me.RadMenuItem_Settings, Me.RadMenuItem_FilesMap})
        Me.RadRibbonBar1.TabIndex = 0
        Me.RadRibbonBar1.Text = "Sound Editor"
        Me.RadRibbonBar1.ThemeName = "Breeze"
        '
        'RibbonTab1
        '
        Me.RibbonTab1.IsSelected = True
        Me.RibbonTab1.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadRibbonBarGroup_File, Me.RadRibbonBarGroup_Edit, Me.RadRibbonBarGroup_SoundOptions, Me.RadButtonElement_solmetia})
        Me.RibbonTab1.Name = "RibbonTab1"
        Me.RibbonTab1.Text = "Home"
        '
        'RadRibbonBarGroup_File
        '
        Me.RadRibbonBarGroup_File.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement_Open, Me.RadButtonElement_Save})
        Me.RadRibbonBarGroup_File.Name = "RadRibbonBarGroup_File"
        Me.RadRibbonBarGroup_File.Text = "G.C Teams File"
        '
        'RadButtonElement_Open
        '
        Me.RadButtonElement_Open.Name = "RadButtonElement_Open"
        Me.RadButtonElement_Open.Text = "Open"
        '
        'RadButtonElement_Save
        '
        Me.RadButtonElement_Save.Name = "RadButtonElement_Save"
        Me.RadButtonElement_Save.Text = "Save"
        '
        'RadRibbonBarGroup_Edit
        '
        Me.RadRibbonBarGroup_Edit.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement_Add, Me.RadButtonElement_MAdd, Me.RadButtonElement_Delete, Me.RadButtonElement_Edit})
        Me.RadRibbonBarGroup_Edit.Name = "RadRibbonBarGroup_Edit"
        Me.RadRibbonBarGroup_Edit.Text = "Edit G.C Teams"
        '
        'RadButtonElement_Add
        '
        Me.RadButtonElement_Add.Name = "RadButtonElement_Add"
        Me.RadButtonElement_Add.Text = "Add"
        '
        'RadButtonElement_MAdd
        '
        Me.RadButtonElement_MAdd.Name = "RadButtonElement_MAdd"
        Me.RadButtonElement_MAdd.Text = "Add Multiple"
        '
        'RadButtonElement_Delete
        '
        Me.RadButtonElement_Delete.Name = "RadButtonElement_Delete"
        Me.RadButtonElement_Delete.Text = "Delete"
        '
        'RadButtonElement_Edit
        '
        Me.RadButtonElement_Edit.Name = "RadButtonElement_Edit"
        Me.RadButtonElement_Edit.Text = "Edit"
        '
        'RadRibbonBarGroup_SoundOptions
        '
        Me.RadRibbonBarGroup_SoundOptions.Items.AddRange(New Telerik.WinControls.RadItem() {Me.RadButtonElement_SoundPreview, Me.RadButtonElement_SoundImport, Me.RadButtonElement_SoundExport})
        Me.RadRibbonBarGroup_SoundOptions.Name = "RadRibbonBarGroup_SoundOptions"
        Me.RadRibbonBarGroup_SoundOptions.Text = "G.C Teams Sound Option"
        '
        'RadButtonElement_SoundPreview
        '
        Me.RadButtonElement_SoundPreview.Name = "RadButtonElement_SoundPreview"
        Me.RadButtonElement_SoundPreview.Text = "Preview"
        '
        'RadButtonElement_SoundImport
        '
        Me.RadButtonElement_SoundImport.Name = "RadButtonElement_SoundImport"
        Me.RadButtonElement_SoundImport.Text = "Import"
        '
        'RadButtonElement_SoundExport
        '
        Me.RadButtonElement_SoundExport.Name = "RadButtonElement_SoundExport"
        Me.RadButtonElement_SoundExport.Text = "Export"
        '
        'RadButtonElement_solmetia
        '
        Me.RadButtonElement_solmetia.Name = "RadButtonElement_solmetia"
        Me.RadButtonElement_solmetia.Text = "Website"
        '
        'RadMenuItem_Settings
        '
        Me.RadMenuItem_Settings.Name = "RadMenuItem_Settings"
        Me.RadMenuItem_Settings.Text = "Settings"
        '
        'RadMenuItem_FilesMap
        '
        Me.RadMenuItem_FilesMap.Name = "RadMenuItem_FilesMap"
        Me.RadMenuItem_FilesMap.Text = "Files Map"
        '
        'RadPageView_Main
        '
        Me.RadPageView_Main.Controls.Add(Me.RadPageViewPage1)
        Me.RadPageView_Main.Controls.Add(Me.RadPageViewPage2)
        Me.RadPageView_Main.Controls.Add(Me.RadPageViewPage3)
        Me.RadPageView_Main.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadPageView_Main.Location = New System.Drawing.Point(0, 160)
        Me.RadPageView_Main.Name = "RadPageView_Main"
        Me.RadPageView_Main.SelectedPage = Me.RadPageViewPage1
        Me.RadPageView_Main.Size = New System.Drawing.Size(1008, 530)
        Me.RadPageView_Main.TabIndex = 1
        Me.RadPageView_Main.ThemeName = "Breeze"
        '
        'RadPageViewPage1
        '
        Me.RadPageViewPage1.Controls.Add(Me.RadPageView_GC)
        Me.RadPageViewPage1.Location = New System.Drawing.Point(10, 37)
        Me.RadPageViewPage1.Name = "RadPageViewPage1"
        Me.RadPageViewPage1.Size = New System.Drawing.Size(987, 482)
        Me.RadPageViewPage1.Text = "Game Commentary"
        '
        'RadPageView_GC
        '
        Me.RadPageView_GC.Controls.Add(Me.RadPageViewPage4)
        Me.RadPageView_GC.Controls.Add(Me.RadPageViewPage5)
        Me.RadPageView_GC.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadPageView_GC.Location = New System.Drawing.Point(0, 0)
        Me.RadPageView_GC.Name = "RadPageView_GC"
        Me.RadPageView_GC.SelectedPage = Me.RadPageViewPage4
        Me.RadPageView_GC.Size = New System.Drawing.Size(987, 482)
        Me.RadPageView_GC.TabIndex = 0
        Me.RadPageView_GC.ThemeName = "Breeze"
        '
        'RadPageViewPage4
        '
        Me.RadPageViewPage4.Controls.Add(Me.RadGridView_GC_TM)
        Me.RadPageViewPage4.Location = New System.Drawing.Point(10, 37)
        Me.RadPageViewPage4.Name = "RadPageViewPage4"
        Me.RadPageViewPage4.Size = New System.Drawing.Size(967, 434)
        Me.RadPageViewPage4.Text = "Teams"
        '
        'RadGridView_GC_TM
        '
        Me.RadGridView_GC_TM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGridView_GC_TM.Location = New System.Drawing.Point(0, 0)
        '
        'RadGridView_GC_TM.MasterTemplate
        '
        GridViewTextBoxColumn1.HeaderText = "Team Name"
        GridViewTextBoxColumn1.Name = "column1"
        GridViewTextBoxColumn1.Width = 150
        GridViewTextBoxColumn2.HeaderText = "Team Id"
        GridViewTextBoxColumn2.Name = "column2"
        GridViewTextBoxColumn2.Width = 70
        GridViewTextBoxColumn3.HeaderText = "Team Type"
        GridViewTextBoxColumn3.Name = "column3"
        GridViewTextBoxColumn3.Width = 70
        GridViewTextBoxColumn4.HeaderText = "VP_V1"
        GridViewTextBoxColumn4.Name = "column4"
        GridViewTextBoxColumn4.Width = 70
        GridViewTextBoxColumn5.HeaderText = "VP_V2"
        GridViewTextBoxColumn5.Name = "column5"
        GridViewTextBoxColumn5.Width = 70
        GridViewTextBoxColumn6.HeaderText = "VP_T0"
        GridViewTextBoxColumn6.Name = "column6"
        GridViewTextBoxColumn6.Width = 70
        GridViewTextBoxColumn7.HeaderText = "VP_T1"
        GridViewTextBoxColumn7.Name = "column7"
        GridViewTextBoxColumn7.Width = 70
        GridViewTextBoxColumn8.HeaderText = "VP_T2"
        GridViewTextBoxColumn8.Name = "column8"
        GridViewTextBoxColumn8.Width = 70
        GridViewTextBoxColumn9.HeaderText = "VP_T3"
        GridViewTextBoxColumn9.Name = "column9"
        GridViewTextBoxColumn9.Width = 70
        GridViewTextBoxColumn10.HeaderText = "VP_T4"
        GridViewTextBoxColumn10.Name = "column10"
        GridViewTextBoxColumn10.Width = 70
        GridViewTextBoxColumn11.HeaderText = "VP_T5"
        GridViewTextBoxColumn11.Name = "column11"
        GridViewTextBoxColumn11.Width = 70
        GridViewTextBoxColumn12.HeaderText = "VP_T6"
        GridViewTextBoxColumn12.Name = "column12"
        GridViewTextBoxColumn12.Width = 70
        GridViewTextBoxColumn13.HeaderText = "VP_T7"
        GridViewTextBoxColumn13.Name = "column13"
        GridViewTextBoxColumn13.Width = 70
        GridViewTextBoxColumn14.HeaderText = "VP_TB"
        GridViewTextBoxColumn14.Name = "column14"
        GridViewTextBoxColumn14.Width = 70
        GridViewTextBoxColumn15.HeaderText = "VK_T0"
        GridViewTextBoxColumn15.Name = "column15"
        GridViewTextBoxColumn15.Width = 70
        GridViewTextBoxColumn16.HeaderText = "VM_T0"
        GridViewTextBoxColumn16.Name = "column16"
        GridViewTextBoxColumn16.Width = 70
        Me.RadGridView_GC_TM.MasterTemplate.Columns.AddRange(New Telerik.WinControls.UI.GridViewDataColumn() {GridViewTextBoxColumn1, GridViewTextBoxColumn2, GridViewTextBoxColumn3, GridViewTextBoxColumn4, GridViewTextBoxColumn5, GridViewTextBoxColumn6, GridViewTextBoxColumn7, GridViewTextBoxColumn8, GridViewTextBoxColumn9, GridViewTextBoxColumn10, GridViewTextBoxColumn11, GridViewTextBoxColumn12, GridViewTextBoxColumn13, GridViewTextBoxColumn14, GridViewTextBoxColumn15, GridViewTextBoxColumn16})
        Me.RadGridView_GC_TM.Name = "RadGridView_GC_TM"
        Me.RadGridView_GC_TM.Size = New System.Drawing.Size(967, 414)
        Me.RadGridView_GC_TM.TabIndex = 0
        Me.RadGridView_GC_TM.Text = "RadGridView_GC_TM"
        Me.RadGridView_GC_TM.ThemeName = "Breeze"
        '
        'RadPageViewPage5
        '
        Me.RadPageViewPage5.Controls.Add(Me.RadGridView_GC_PL)
        Me.RadPageViewPage5.Location = New System.Drawing.Point(10, 37)
        Me.RadPageViewPage5.Name = "RadPageViewPage5"
        Me.RadPageViewPage5.Size = New System.Drawing.Size(967, 434)
        Me.RadPageViewPage5.Text = "Players"
        '
        'RadGridView_GC_PL
        '
        Me.RadGridView_GC_PL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGridView_GC_PL.Location = New System.Drawing.Point(0, 0)
        Me.RadGridView_GC_PL.Name = "RadGridView_GC_PL"
        Me.RadGridView_GC_PL.Size = New System.Drawing.Size(967, 414)
        Me.RadGridView_GC_PL.TabIndex = 0
        Me.RadGridView_GC_PL.Text = "RadGridView_GC_PL"
        Me.RadGridView_GC_PL.ThemeName = "Breeze"
        '
        'RadPageViewPage2
        '
        Me.RadPageViewPage2.Controls.Add(Me.RadPageView_SA)
        Me.RadPageViewPage2.Location = New System.Drawing.Point(10, 37)
        Me.RadPageViewPage2.Name = "RadPageViewPage2"
        Me.RadPageViewPage2.Size = New System.Drawing.Size(987, 482)
        Me.RadPageViewPage2.Text = "Stadium Announcer"
        '
        'RadPageView_SA
        '
        Me.RadPageView_SA.Controls.Add(Me.RadPageViewPage6)
        Me.RadPageView_SA.Controls.Add(Me.RadPageViewPage7)
        Me.RadPageView_SA.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadPageView_SA.Location = New System.Drawing.Point(0, 0)
        Me.RadPageView_SA.Name = "RadPageView_SA"
        Me.RadPageView_SA.SelectedPage = Me.RadPageViewPage6
        Me.RadPageView_SA.Size = New System.Drawing.Size(987, 482)
        Me.RadPageView_SA.TabIndex = 0
        Me.RadPageView_SA.ThemeName = "Breeze"
        '
        'RadPageViewPage6
        '
        Me.RadPageViewPage6.Controls.Add(Me.RadGridView_SA_TM)
        Me.RadPageViewPage6.Location = New System.Drawing.Point(10, 37)
        Me.RadPageViewPage6.Name = "RadPageViewPage6"
        Me.RadPageViewPage6.Size = New System.Drawing.Size(967, 434)
        Me.RadPageViewPage6.Text = "Teams"
        '
        'RadGridView_SA_TM
        '
        Me.RadGridView_SA_TM.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGridView_SA_TM.Location = New System.Drawing.Point(0, 0)
        Me.RadGridView_SA_TM.Name = "RadGridView_SA_TM"
        Me.RadGridView_SA_TM.Size = New System.Drawing.Size(967, 414)
        Me.RadGridView_SA_TM.TabIndex = 0
        Me.RadGridView_SA_TM.Text = "RadGridView_SA_TM"
        Me.RadGridView_SA_TM.ThemeName = "Breeze"
        '
        'RadPageViewPage7
        '
        Me.RadPageViewPage7.Controls.Add(Me.RadGridView_SA_PL)
        Me.RadPageViewPage7.Location = New System.Drawing.Point(10, 37)
        Me.RadPageViewPage7.Name = "RadPageViewPage7"
        Me.RadPageViewPage7.Size = New System.Drawing.Size(967, 434)
        Me.RadPageViewPage7.Text = "Players"
        '
        'RadGridView_SA_PL
        '
        Me.RadGridView_SA_PL.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGridView_SA_PL.Location = New System.Drawing.Point(0, 0)
        Me.RadGridView_SA_PL.Name = "RadGridView_SA_PL"
        Me.RadGridView_SA_PL.Size = New System.Drawing.Size(967, 414)
        Me.RadGridView_SA_PL.TabIndex = 0
        Me.RadGridView_SA_PL.Text = "RadGridView_SA_PL"
        Me.RadGridView_SA_PL.ThemeName = "Breeze"
        '
        'RadPageViewPage3
        '
        Me.RadPageViewPage3.Controls.Add(Me.RadGridView_C)
        Me.RadPageViewPage3.Location = New System.Drawing.Point(10, 37)
        Me.RadPageViewPage3.Name = "RadPageViewPage3"
        Me.RadPageViewPage3.Size = New System.Drawing.Size(987, 482)
        Me.RadPageViewPage3.Text = "Chants"
        '
        'RadGridView_C
        '
        Me.RadGridView_C.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadGridView_C.Location = New System.Drawing.Point(0, 0)
        Me.RadGridView_C.Name = "RadGridView_C"
        Me.RadGridView_C.Size = New System.Drawing.Size(967, 414)
        Me.RadGridView_C.TabIndex = 0
        Me.RadGridView_C.Text = "RadGridView_C"
        Me.RadGridView_C.ThemeName = "Breeze"
        '
        'ListBox_Database_Teams_Id
        '
        Me.ListBox_Database_Teams_Id.FormattingEnabled = True
        Me.ListBox_Database_Teams_Id.Location = New System.Drawing.Point(12, 600)
        Me.ListBox_Database_Teams_Id.Name = "ListBox_Database_Teams_Id"
        Me.ListBox_Database_Teams_Id.Size = New System.Drawing.Size(120, 95)
        Me.ListBox_Database_Teams_Id.TabIndex = 2
        Me.ListBox_Database_Teams_Id.Visible = False
        '
        'ListBox_Database_Teams_Names
        '
        Me.ListBox_Database_Teams_Names.FormattingEnabled = True
        Me.ListBox_Database_Teams_Names.Location = New System.Drawing.Point(142, 600)
        Me.ListBox_Database_Teams_Names.Name = "ListBox_Database_Teams_Names"
        Me.ListBox_Database_Teams_Names.Size = New System.Drawing.Size(120, 95)
        Me.ListBox_Database_Teams_Names.TabIndex = 3
        Me.ListBox_Database_Teams_Names.Visible = False
        '
        'ListBox_Database_Players_Id
        '
        Me.ListBox_Database_Players_Id.FormattingEnabled = True
        Me.ListBox_Database_Players_Id.Location = New System.Drawing.Point(272, 600)
        Me.ListBox_Database_Players_Id.Name = "ListBox_Database_Players_Id"
        Me.ListBox_Database_Players_Id.Size = New System.Drawing.Size(120, 95)
        Me.ListBox_Database_Players_Id.TabIndex = 4
        Me.ListBox_Database_Players_Id.Visible = False
        '
        'ListBox_Database_Players_Names
        '
        Me.ListBox_Database_Players_Names.FormattingEnabled = True
        Me.ListBox_Database_Players_Names.Location = New System.Drawing.Point(402, 600)
        Me.ListBox_Database_Players_Names.Name = "ListBox_Database_Players_Names"
        Me.ListBox_Database_Players_Names.Size = New System.Drawing.Size(120, 95)
        Me.ListBox_Database_Players_Names.TabIndex = 5
        Me.ListBox_Database_Players_Names.Visible = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'Frm_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 690)
        Me.Controls.Add(Me.RadPageView_Main)
        Me.Controls.Add(Me.ListBox_Database_Teams_Id)
        Me.Controls.Add(Me.ListBox_Database_Teams_Names)
        Me.Controls.Add(Me.ListBox_Database_Players_Id)
        Me.Controls.Add(Me.ListBox_Database_Players_Names)
        Me.Controls.Add(Me.RadRibbonBar1)
        Me.Name = "Frm_Main"
        Me.RootElement.ApplyShapeToControl = True
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sound Editor"
        Me.ThemeName = "Breeze"
        CType(Me.RadRibbonBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadPageView_Main, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPageView_Main.ResumeLayout(False)
        Me.RadPageViewPage1.ResumeLayout(False)
        CType(Me.RadPageView_GC, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPageView_GC.ResumeLayout(False)
        Me.RadPageViewPage4.ResumeLayout(False)
        CType(Me.RadGridView_GC_TM.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView_GC_TM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPageViewPage5.ResumeLayout(False)
        CType(Me.RadGridView_GC_PL.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView_GC_PL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPageViewPage2.ResumeLayout(False)
        CType(Me.RadPageView_SA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPageView_SA.ResumeLayout(False)
        Me.RadPageViewPage6.ResumeLayout(False)
        CType(Me.RadGridView_SA_TM.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView_SA_TM, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPageViewPage7.ResumeLayout(False)
        CType(Me.RadGridView_SA_PL.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView_SA_PL, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPageViewPage3.ResumeLayout(False)
        CType(Me.RadGridView_C.MasterTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGridView_C, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadStatusStrip1 As Telerik.WinControls.UI.RadStatusStrip
    Friend WithEvents BreezeTheme1 As Telerik.WinControls.Themes.BreezeTheme
    Friend WithEvents ToolTabStrip3 As Telerik.WinControls.UI.Docking.ToolTabStrip
    Friend WithEvents DocumentTabStrip1 As Telerik.WinControls.UI.Docking.DocumentTabStrip
    Friend WithEvents DocumentWindow3 As Telerik.WinControls.UI.Docking.DocumentWindow
    Friend WithEvents DocumentWindow2 As Telerik.WinControls.UI.Docking.DocumentWindow
    Friend WithEvents DocumentWindow1 As Telerik.WinControls.UI.Docking.DocumentWindow
    Friend WithEvents RadPageView_Main As Telerik.WinControls.UI.RadPageView
    Friend WithEvents RadPageViewPage1 As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents RadPageViewPage2 As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents RadPageViewPage3 As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents RadPageView_GC As Telerik.WinControls.UI.RadPageView
    Friend WithEvents RadPageViewPage4 As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents RadPageViewPage5 As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents RadGridView_GC_TM As Telerik.WinControls.UI.RadGridView
    Friend WithEvents RadButtonElement5 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement6 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement7 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement8 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement9 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement10 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup3 As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadButtonElement11 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement12 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement13 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement14 As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents RadPageView_SA As Telerik.WinControls.UI.RadPageView
    Friend WithEvents RadPageViewPage6 As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents RadPageViewPage7 As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents RadGridView_C As Telerik.WinControls.UI.RadGridView
    Friend WithEvents RadGridView_SA_TM As Telerik.WinControls.UI.RadGridView
    Friend WithEvents RadGridView_SA_PL As Telerik.WinControls.UI.RadGridView
    Friend WithEvents ListBox_Database_Teams_Id As System.Windows.Forms.ListBox
    Friend WithEvents ListBox_Database_Teams_Names As System.Windows.Forms.ListBox
    Friend WithEvents ListBox_Database_Players_Id As System.Windows.Forms.ListBox
    Friend WithEvents ListBox_Database_Players_Names As System.Windows.Forms.ListBox
    Friend WithEvents RadButtonElement_solmetia As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RibbonTab1 As Telerik.WinControls.UI.RibbonTab
    Friend WithEvents RadRibbonBarGroup_File As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadButtonElement_Open As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement_Save As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup_Edit As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadButtonElement_Add As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement_MAdd As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement_Delete As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement_Edit As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadRibbonBarGroup_SoundOptions As Telerik.WinControls.UI.RadRibbonBarGroup
    Friend WithEvents RadButtonElement_SoundPreview As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement_SoundImport As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadButtonElement_SoundExport As Telerik.WinControls.UI.RadButtonElement
    Friend WithEvents RadMenuItem_Settings As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadMenuItem_FilesMap As Telerik.WinControls.UI.RadMenuItem
    Friend WithEvents RadRibbonBar1 As Telerik.WinControls.UI.RadRibbonBar
    Friend WithEvents RadLabel1 As Telerik.WinControls.UI.RadLabel
    Friend WithEvents RadGridView_GC_PL As Telerik.WinControls.UI.RadGridView
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
End Class
