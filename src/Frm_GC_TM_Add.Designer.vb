<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_GC_TM_Add
    Inherits Telerik.WinControls.UI.RadForm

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
        Dim RadListDataItem1 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem2 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem3 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim RadListDataItem4 As Telerik.WinControls.UI.RadListDataItem = New Telerik.WinControls.UI.RadListDataItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_GC_TM_Add))
        Me.RadScrollablePanel1 = New Telerik.WinControls.UI.RadScrollablePanel()
        Me.RadButton_GC_TM_Apply = New Telerik.WinControls.UI.RadButton()
        Me.GroupBox_GC_TM_TS = New System.Windows.Forms.GroupBox()
        Me.RadDropDownList_GC_TM_TeamName = New Telerik.WinControls.UI.RadDropDownList()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadDropDownList_GC_TM_TeamType = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadSpinEditor_GC_TM_TeamId = New Telerik.WinControls.UI.RadSpinEditor()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.GroupBox_GC_TM_RS = New System.Windows.Forms.GroupBox()
        Me.RadSeparator13 = New Telerik.WinControls.UI.RadSeparator()
        Me.RadSeparator12 = New Telerik.WinControls.UI.RadSeparator()
        Me.RadSeparator11 = New Telerik.WinControls.UI.RadSeparator()
        Me.RadSeparator10 = New Telerik.WinControls.UI.RadSeparator()
        Me.RadSeparator9 = New Telerik.WinControls.UI.RadSeparator()
        Me.RadSeparator8 = New Telerik.WinControls.UI.RadSeparator()
        Me.RadSeparator7 = New Telerik.WinControls.UI.RadSeparator()
        Me.RadSeparator6 = New Telerik.WinControls.UI.RadSeparator()
        Me.RadSeparator5 = New Telerik.WinControls.UI.RadSeparator()
        Me.RadSeparator4 = New Telerik.WinControls.UI.RadSeparator()
        Me.RadSeparator3 = New Telerik.WinControls.UI.RadSeparator()
        Me.RadSeparator2 = New Telerik.WinControls.UI.RadSeparator()
        Me.PictureBox_GC_TM_VP_V1 = New System.Windows.Forms.PictureBox()
        Me.RadTextBox_GC_TM_VP_V1 = New Telerik.WinControls.UI.RadTextBox()
        Me.RadSeparator1 = New Telerik.WinControls.UI.RadSeparator()
        Me.PictureBox_GC_TM_VM_T0 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_GC_TM_VK_T0 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_GC_TM_VP_TB = New System.Windows.Forms.PictureBox()
        Me.PictureBox_GC_TM_VP_T7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_GC_TM_VP_T6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_GC_TM_VP_T5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_GC_TM_VP_T4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_GC_TM_VP_T3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_GC_TM_VP_T2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_GC_TM_VP_T1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_GC_TM_VP_T0 = New System.Windows.Forms.PictureBox()
        Me.PictureBox_GC_TM_VP_V2 = New System.Windows.Forms.PictureBox()
        Me.RadTextBox_GC_TM_VM_T0 = New Telerik.WinControls.UI.RadTextBox()
        Me.RadTextBox_GC_TM_VP_T5 = New Telerik.WinControls.UI.RadTextBox()
        Me.RadTextBox_GC_TM_VK_T0 = New Telerik.WinControls.UI.RadTextBox()
        Me.RadTextBox_GC_TM_VP_TB = New Telerik.WinControls.UI.RadTextBox()
        Me.RadTextBox_GC_TM_VP_T7 = New Telerik.WinControls.UI.RadTextBox()
        Me.RadTextBox_GC_TM_VP_T6 = New Telerik.WinControls.UI.RadTextBox()
        Me.RadTextBox_GC_TM_VP_T4 = New Telerik.WinControls.UI.RadTextBox()
        Me.RadTextBox_GC_TM_VP_T3 = New Telerik.WinControls.UI.RadTextBox()
        Me.RadTextBox_GC_TM_VP_T2 = New Telerik.WinControls.UI.RadTextBox()
        Me.RadTextBox_GC_TM_VP_T1 = New Telerik.WinControls.UI.RadTextBox()
        Me.RadTextBox_GC_TM_VP_T0 = New Telerik.WinControls.UI.RadTextBox()
        Me.RadTextBox_GC_TM_VP_V2 = New Telerik.WinControls.UI.RadTextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        CType(Me.RadScrollablePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadScrollablePanel1.PanelContainer.SuspendLayout()
        Me.RadScrollablePanel1.SuspendLayout()
        CType(Me.RadButton_GC_TM_Apply, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_GC_TM_TS.SuspendLayout()
        CType(Me.RadDropDownList_GC_TM_TeamName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadDropDownList_GC_TM_TeamType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadSpinEditor_GC_TM_TeamId, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_GC_TM_RS.SuspendLayout()
        CType(Me.RadSeparator13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadSeparator12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadSeparator11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadSeparator10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadSeparator9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadSeparator8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadSeparator7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadSeparator6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadSeparator5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadSeparator4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadSeparator3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadSeparator2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_GC_TM_VP_V1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTextBox_GC_TM_VP_V1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadSeparator1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_GC_TM_VM_T0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_GC_TM_VK_T0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_GC_TM_VP_TB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_GC_TM_VP_T7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_GC_TM_VP_T6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_GC_TM_VP_T5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_GC_TM_VP_T4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_GC_TM_VP_T3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_GC_TM_VP_T2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_GC_TM_VP_T1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_GC_TM_VP_T0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_GC_TM_VP_V2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTextBox_GC_TM_VM_T0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTextBox_GC_TM_VP_T5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTextBox_GC_TM_VK_T0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTextBox_GC_TM_VP_TB, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTextBox_GC_TM_VP_T7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTextBox_GC_TM_VP_T6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTextBox_GC_TM_VP_T4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTextBox_GC_TM_VP_T3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTextBox_GC_TM_VP_T2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTextBox_GC_TM_VP_T1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTextBox_GC_TM_VP_T0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTextBox_GC_TM_VP_V2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadScrollablePanel1
        '
        Me.RadScrollablePanel1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.RadScrollablePanel1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.RadScrollablePanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadScrollablePanel1.Location = New System.Drawing.Point(0, 0)
        Me.RadScrollablePanel1.Name = "RadScrollablePanel1"
        Me.RadScrollablePanel1.Padding = New System.Windows.Forms.Padding(1)
        '
        'RadScrollablePanel1.PanelContainer
        '
        Me.RadScrollablePanel1.PanelContainer.AutoScroll = True
        Me.RadScrollablePanel1.PanelContainer.Controls.Add(Me.RadButton_GC_TM_Apply)
        Me.RadScrollablePanel1.PanelContainer.Controls.Add(Me.GroupBox_GC_TM_TS)
        Me.RadScrollablePanel1.PanelContainer.Controls.Add(Me.GroupBox_GC_TM_RS)
        Me.RadScrollablePanel1.PanelContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadScrollablePanel1.PanelContainer.Location = New System.Drawing.Point(1, 1)
        Me.RadScrollablePanel1.PanelContainer.Name = "PanelContainer"
        Me.RadScrollablePanel1.PanelContainer.Size = New System.Drawing.Size(360, 600)
        Me.RadScrollablePanel1.PanelContainer.TabIndex = 0
        Me.RadScrollablePanel1.RootElement.Padding = New System.Windows.Forms.Padding(1)
        Me.RadScrollablePanel1.Size = New System.Drawing.Size(362, 602)
        Me.RadScrollablePanel1.TabIndex = 3
        Me.RadScrollablePanel1.Text = "RadScrollablePanel1"
        Me.RadScrollablePanel1.ThemeName = "Breeze"
        '
        'RadButton_GC_TM_Apply
        '
        Me.RadButton_GC_TM_Apply.Cursor = System.Windows.Forms.Cursors.Hand
        Me.RadButton_GC_TM_Apply.Font = New System.Drawing.Font("Segoe UI", 10.0!, System.Drawing.FontStyle.Bold)
        Me.RadButton_GC_TM_Apply.Image = My.Resources.Resources.Process_Accept_icon
        Me.RadButton_GC_TM_Apply.ImageAlignment = System.Drawing.ContentAlignment.MiddleRight
        Me.RadButton_GC_TM_Apply.Location = New System.Drawing.Point(99, 525)
        Me.RadButton_GC_TM_Apply.Name = "RadButton_GC_TM_Apply"
        Me.RadButton_GC_TM_Apply.Size = New System.Drawing.Size(162, 66)
        Me.RadButton_GC_TM_Apply.TabIndex = 17
        Me.RadButton_GC_TM_Apply.Text = "Add Team"
        Me.RadButton_GC_TM_Apply.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadButton_GC_TM_Apply.ThemeName = "Breeze"
        '
        'GroupBox_GC_TM_TS
        '
        Me.GroupBox_GC_TM_TS.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox_GC_TM_TS.Controls.Add(Me.RadDropDownList_GC_TM_TeamName)
        Me.GroupBox_GC_TM_TS.Controls.Add(Me.Label1)
        Me.GroupBox_GC_TM_TS.Controls.Add(Me.RadDropDownList_GC_TM_TeamType)
        Me.GroupBox_GC_TM_TS.Controls.Add(Me.RadSpinEditor_GC_TM_TeamId)
        Me.GroupBox_GC_TM_TS.Controls.Add(Me.Label54)
        Me.GroupBox_GC_TM_TS.Controls.Add(Me.Label53)
        Me.GroupBox_GC_TM_TS.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox_GC_TM_TS.Name = "GroupBox_GC_TM_TS"
        Me.GroupBox_GC_TM_TS.Size = New System.Drawing.Size(349, 106)
        Me.GroupBox_GC_TM_TS.TabIndex = 8
        Me.GroupBox_GC_TM_TS.TabStop = False
        Me.GroupBox_GC_TM_TS.Text = "Team Settings"
        '
        'RadDropDownList_GC_TM_TeamName
        '
        Me.RadDropDownList_GC_TM_TeamName.DropDownAnimationEnabled = True
        RadListDataItem1.Text = "National"
        RadListDataItem1.TextWrap = True
        RadListDataItem2.Text = "Club"
        RadListDataItem2.TextWrap = True
        Me.RadDropDownList_GC_TM_TeamName.Items.Add(RadListDataItem1)
        Me.RadDropDownList_GC_TM_TeamName.Items.Add(RadListDataItem2)
        Me.RadDropDownList_GC_TM_TeamName.Location = New System.Drawing.Point(86, 14)
        Me.RadDropDownList_GC_TM_TeamName.MaxDropDownItems = 0
        Me.RadDropDownList_GC_TM_TeamName.Name = "RadDropDownList_GC_TM_TeamName"
        Me.RadDropDownList_GC_TM_TeamName.ShowImageInEditorArea = True
        Me.RadDropDownList_GC_TM_TeamName.Size = New System.Drawing.Size(258, 22)
        Me.RadDropDownList_GC_TM_TeamName.TabIndex = 1
        Me.RadDropDownList_GC_TM_TeamName.ThemeName = "Breeze"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(6, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 13)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "From DB"
        '
        'RadDropDownList_GC_TM_TeamType
        '
        Me.RadDropDownList_GC_TM_TeamType.DropDownAnimationEnabled = True
        RadListDataItem3.Text = "National"
        RadListDataItem3.TextWrap = True
        RadListDataItem4.Text = "Club"
        RadListDataItem4.TextWrap = True
        Me.RadDropDownList_GC_TM_TeamType.Items.Add(RadListDataItem3)
        Me.RadDropDownList_GC_TM_TeamType.Items.Add(RadListDataItem4)
        Me.RadDropDownList_GC_TM_TeamType.Location = New System.Drawing.Point(86, 70)
        Me.RadDropDownList_GC_TM_TeamType.MaxDropDownItems = 0
        Me.RadDropDownList_GC_TM_TeamType.Name = "RadDropDownList_GC_TM_TeamType"
        Me.RadDropDownList_GC_TM_TeamType.ShowImageInEditorArea = True
        Me.RadDropDownList_GC_TM_TeamType.Size = New System.Drawing.Size(79, 22)
        Me.RadDropDownList_GC_TM_TeamType.TabIndex = 3
        Me.RadDropDownList_GC_TM_TeamType.ThemeName = "Breeze"
        '
        'RadSpinEditor_GC_TM_TeamId
        '
        Me.RadSpinEditor_GC_TM_TeamId.Location = New System.Drawing.Point(86, 43)
        Me.RadSpinEditor_GC_TM_TeamId.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.RadSpinEditor_GC_TM_TeamId.Name = "RadSpinEditor_GC_TM_TeamId"
        '
        'RadSpinEditor_GC_TM_TeamId.RootElement
        '
        Me.RadSpinEditor_GC_TM_TeamId.RootElement.AutoSizeMode = Telerik.WinControls.RadAutoSizeMode.WrapAroundChildren
        Me.RadSpinEditor_GC_TM_TeamId.RootElement.StretchVertically = True
        Me.RadSpinEditor_GC_TM_TeamId.ShowBorder = True
        Me.RadSpinEditor_GC_TM_TeamId.Size = New System.Drawing.Size(79, 21)
        Me.RadSpinEditor_GC_TM_TeamId.TabIndex = 2
        Me.RadSpinEditor_GC_TM_TeamId.TabStop = False
        Me.RadSpinEditor_GC_TM_TeamId.ThemeName = "Breeze"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(7, 45)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(46, 13)
        Me.Label54.TabIndex = 27
        Me.Label54.Text = "Team Id"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(6, 76)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(61, 13)
        Me.Label53.TabIndex = 26
        Me.Label53.Text = "Team Type"
        '
        'GroupBox_GC_TM_RS
        '
        Me.GroupBox_GC_TM_RS.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadSeparator13)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadSeparator12)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadSeparator11)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadSeparator10)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadSeparator9)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadSeparator8)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadSeparator7)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadSeparator6)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadSeparator5)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadSeparator4)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadSeparator3)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadSeparator2)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.PictureBox_GC_TM_VP_V1)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadTextBox_GC_TM_VP_V1)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadSeparator1)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.PictureBox_GC_TM_VM_T0)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.PictureBox_GC_TM_VK_T0)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.PictureBox_GC_TM_VP_TB)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.PictureBox_GC_TM_VP_T7)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.PictureBox_GC_TM_VP_T6)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.PictureBox_GC_TM_VP_T5)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.PictureBox_GC_TM_VP_T4)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.PictureBox_GC_TM_VP_T3)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.PictureBox_GC_TM_VP_T2)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.PictureBox_GC_TM_VP_T1)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.PictureBox_GC_TM_VP_T0)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.PictureBox_GC_TM_VP_V2)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadTextBox_GC_TM_VM_T0)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadTextBox_GC_TM_VP_T5)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadTextBox_GC_TM_VK_T0)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadTextBox_GC_TM_VP_TB)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadTextBox_GC_TM_VP_T7)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadTextBox_GC_TM_VP_T6)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadTextBox_GC_TM_VP_T4)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadTextBox_GC_TM_VP_T3)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadTextBox_GC_TM_VP_T2)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadTextBox_GC_TM_VP_T1)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadTextBox_GC_TM_VP_T0)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.RadTextBox_GC_TM_VP_V2)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.Label55)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.Label56)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.Label39)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.Label41)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.Label43)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.Label44)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.Label46)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.Label47)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.Label48)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.Label49)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.Label50)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.Label51)
        Me.GroupBox_GC_TM_RS.Controls.Add(Me.Label52)
        Me.GroupBox_GC_TM_RS.Location = New System.Drawing.Point(5, 117)
        Me.GroupBox_GC_TM_RS.Name = "GroupBox_GC_TM_RS"
        Me.GroupBox_GC_TM_RS.Size = New System.Drawing.Size(349, 396)
        Me.GroupBox_GC_TM_RS.TabIndex = 7
        Me.GroupBox_GC_TM_RS.TabStop = False
        Me.GroupBox_GC_TM_RS.Text = "Relink Settings"
        '
        'RadSeparator13
        '
        Me.RadSeparator13.Location = New System.Drawing.Point(10, 382)
        Me.RadSeparator13.Name = "RadSeparator13"
        Me.RadSeparator13.ShadowOffset = New System.Drawing.Point(0, 0)
        Me.RadSeparator13.Size = New System.Drawing.Size(195, 10)
        Me.RadSeparator13.TabIndex = 84
        Me.RadSeparator13.ThemeName = "Breeze"
        '
        'RadSeparator12
        '
        Me.RadSeparator12.Location = New System.Drawing.Point(10, 353)
        Me.RadSeparator12.Name = "RadSeparator12"
        Me.RadSeparator12.ShadowOffset = New System.Drawing.Point(0, 0)
        Me.RadSeparator12.Size = New System.Drawing.Size(195, 10)
        Me.RadSeparator12.TabIndex = 11
        Me.RadSeparator12.ThemeName = "Breeze"
        '
        'RadSeparator11
        '
        Me.RadSeparator11.Location = New System.Drawing.Point(10, 324)
        Me.RadSeparator11.Name = "RadSeparator11"
        Me.RadSeparator11.ShadowOffset = New System.Drawing.Point(0, 0)
        Me.RadSeparator11.Size = New System.Drawing.Size(195, 10)
        Me.RadSeparator11.TabIndex = 83
        Me.RadSeparator11.ThemeName = "Breeze"
        '
        'RadSeparator10
        '
        Me.RadSeparator10.Location = New System.Drawing.Point(10, 295)
        Me.RadSeparator10.Name = "RadSeparator10"
        Me.RadSeparator10.ShadowOffset = New System.Drawing.Point(0, 0)
        Me.RadSeparator10.Size = New System.Drawing.Size(195, 10)
        Me.RadSeparator10.TabIndex = 82
        Me.RadSeparator10.ThemeName = "Breeze"
        '
        'RadSeparator9
        '
        Me.RadSeparator9.Location = New System.Drawing.Point(9, 266)
        Me.RadSeparator9.Name = "RadSeparator9"
        Me.RadSeparator9.ShadowOffset = New System.Drawing.Point(0, 0)
        Me.RadSeparator9.Size = New System.Drawing.Size(195, 10)
        Me.RadSeparator9.TabIndex = 81
        Me.RadSeparator9.ThemeName = "Breeze"
        '
        'RadSeparator8
        '
        Me.RadSeparator8.Location = New System.Drawing.Point(9, 237)
        Me.RadSeparator8.Name = "RadSeparator8"
        Me.RadSeparator8.ShadowOffset = New System.Drawing.Point(0, 0)
        Me.RadSeparator8.Size = New System.Drawing.Size(195, 10)
        Me.RadSeparator8.TabIndex = 80
        Me.RadSeparator8.ThemeName = "Breeze"
        '
        'RadSeparator7
        '
        Me.RadSeparator7.Location = New System.Drawing.Point(9, 208)
        Me.RadSeparator7.Name = "RadSeparator7"
        Me.RadSeparator7.ShadowOffset = New System.Drawing.Point(0, 0)
        Me.RadSeparator7.Size = New System.Drawing.Size(195, 10)
        Me.RadSeparator7.TabIndex = 79
        Me.RadSeparator7.ThemeName = "Breeze"
        '
        'RadSeparator6
        '
        Me.RadSeparator6.Location = New System.Drawing.Point(9, 179)
        Me.RadSeparator6.Name = "RadSeparator6"
        Me.RadSeparator6.ShadowOffset = New System.Drawing.Point(0, 0)
        Me.RadSeparator6.Size = New System.Drawing.Size(195, 10)
        Me.RadSeparator6.TabIndex = 78
        Me.RadSeparator6.ThemeName = "Breeze"
        '
        'RadSeparator5
        '
        Me.RadSeparator5.Location = New System.Drawing.Point(9, 121)
        Me.RadSeparator5.Name = "RadSeparator5"
        Me.RadSeparator5.ShadowOffset = New System.Drawing.Point(0, 0)
        Me.RadSeparator5.Size = New System.Drawing.Size(195, 10)
        Me.RadSeparator5.TabIndex = 11
        Me.RadSeparator5.ThemeName = "Breeze"
        '
        'RadSeparator4
        '
        Me.RadSeparator4.Location = New System.Drawing.Point(9, 150)
        Me.RadSeparator4.Name = "RadSeparator4"
        Me.RadSeparator4.ShadowOffset = New System.Drawing.Point(0, 0)
        Me.RadSeparator4.Size = New System.Drawing.Size(195, 10)
        Me.RadSeparator4.TabIndex = 77
        Me.RadSeparator4.ThemeName = "Breeze"
        '
        'RadSeparator3
        '
        Me.RadSeparator3.Location = New System.Drawing.Point(9, 92)
        Me.RadSeparator3.Name = "RadSeparator3"
        Me.RadSeparator3.ShadowOffset = New System.Drawing.Point(0, 0)
        Me.RadSeparator3.Size = New System.Drawing.Size(195, 10)
        Me.RadSeparator3.TabIndex = 76
        Me.RadSeparator3.ThemeName = "Breeze"
        '
        'RadSeparator2
        '
        Me.RadSeparator2.Location = New System.Drawing.Point(9, 63)
        Me.RadSeparator2.Name = "RadSeparator2"
        Me.RadSeparator2.ShadowOffset = New System.Drawing.Point(0, 0)
        Me.RadSeparator2.Size = New System.Drawing.Size(195, 10)
        Me.RadSeparator2.TabIndex = 75
        Me.RadSeparator2.ThemeName = "Breeze"
        '
        'PictureBox_GC_TM_VP_V1
        '
        Me.PictureBox_GC_TM_VP_V1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_GC_TM_VP_V1.Image = CType(resources.GetObject("PictureBox_GC_TM_VP_V1.Image"), System.Drawing.Image)
        Me.PictureBox_GC_TM_VP_V1.Location = New System.Drawing.Point(317, 14)
        Me.PictureBox_GC_TM_VP_V1.Name = "PictureBox_GC_TM_VP_V1"
        Me.PictureBox_GC_TM_VP_V1.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox_GC_TM_VP_V1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_GC_TM_VP_V1.TabIndex = 74
        Me.PictureBox_GC_TM_VP_V1.TabStop = False
        '
        'RadTextBox_GC_TM_VP_V1
        '
        Me.RadTextBox_GC_TM_VP_V1.Location = New System.Drawing.Point(211, 16)
        Me.RadTextBox_GC_TM_VP_V1.Name = "RadTextBox_GC_TM_VP_V1"
        Me.RadTextBox_GC_TM_VP_V1.Size = New System.Drawing.Size(100, 20)
        Me.RadTextBox_GC_TM_VP_V1.TabIndex = 4
        Me.RadTextBox_GC_TM_VP_V1.TabStop = False
        Me.RadTextBox_GC_TM_VP_V1.Text = "0"
        Me.RadTextBox_GC_TM_VP_V1.ThemeName = "Breeze"
        '
        'RadSeparator1
        '
        Me.RadSeparator1.Location = New System.Drawing.Point(9, 34)
        Me.RadSeparator1.Name = "RadSeparator1"
        Me.RadSeparator1.ShadowOffset = New System.Drawing.Point(0, 0)
        Me.RadSeparator1.Size = New System.Drawing.Size(195, 10)
        Me.RadSeparator1.TabIndex = 10
        Me.RadSeparator1.ThemeName = "Breeze"
        '
        'PictureBox_GC_TM_VM_T0
        '
        Me.PictureBox_GC_TM_VM_T0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_GC_TM_VM_T0.Image = CType(resources.GetObject("PictureBox_GC_TM_VM_T0.Image"), System.Drawing.Image)
        Me.PictureBox_GC_TM_VM_T0.Location = New System.Drawing.Point(317, 362)
        Me.PictureBox_GC_TM_VM_T0.Name = "PictureBox_GC_TM_VM_T0"
        Me.PictureBox_GC_TM_VM_T0.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox_GC_TM_VM_T0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_GC_TM_VM_T0.TabIndex = 72
        Me.PictureBox_GC_TM_VM_T0.TabStop = False
        '
        'PictureBox_GC_TM_VK_T0
        '
        Me.PictureBox_GC_TM_VK_T0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_GC_TM_VK_T0.Image = CType(resources.GetObject("PictureBox_GC_TM_VK_T0.Image"), System.Drawing.Image)
        Me.PictureBox_GC_TM_VK_T0.Location = New System.Drawing.Point(317, 333)
        Me.PictureBox_GC_TM_VK_T0.Name = "PictureBox_GC_TM_VK_T0"
        Me.PictureBox_GC_TM_VK_T0.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox_GC_TM_VK_T0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_GC_TM_VK_T0.TabIndex = 71
        Me.PictureBox_GC_TM_VK_T0.TabStop = False
        '
        'PictureBox_GC_TM_VP_TB
        '
        Me.PictureBox_GC_TM_VP_TB.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_GC_TM_VP_TB.Image = CType(resources.GetObject("PictureBox_GC_TM_VP_TB.Image"), System.Drawing.Image)
        Me.PictureBox_GC_TM_VP_TB.Location = New System.Drawing.Point(317, 304)
        Me.PictureBox_GC_TM_VP_TB.Name = "PictureBox_GC_TM_VP_TB"
        Me.PictureBox_GC_TM_VP_TB.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox_GC_TM_VP_TB.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_GC_TM_VP_TB.TabIndex = 70
        Me.PictureBox_GC_TM_VP_TB.TabStop = False
        '
        'PictureBox_GC_TM_VP_T7
        '
        Me.PictureBox_GC_TM_VP_T7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_GC_TM_VP_T7.Image = CType(resources.GetObject("PictureBox_GC_TM_VP_T7.Image"), System.Drawing.Image)
        Me.PictureBox_GC_TM_VP_T7.Location = New System.Drawing.Point(317, 275)
        Me.PictureBox_GC_TM_VP_T7.Name = "PictureBox_GC_TM_VP_T7"
        Me.PictureBox_GC_TM_VP_T7.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox_GC_TM_VP_T7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_GC_TM_VP_T7.TabIndex = 69
        Me.PictureBox_GC_TM_VP_T7.TabStop = False
        '
        'PictureBox_GC_TM_VP_T6
        '
        Me.PictureBox_GC_TM_VP_T6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_GC_TM_VP_T6.Image = CType(resources.GetObject("PictureBox_GC_TM_VP_T6.Image"), System.Drawing.Image)
        Me.PictureBox_GC_TM_VP_T6.Location = New System.Drawing.Point(317, 246)
        Me.PictureBox_GC_TM_VP_T6.Name = "PictureBox_GC_TM_VP_T6"
        Me.PictureBox_GC_TM_VP_T6.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox_GC_TM_VP_T6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_GC_TM_VP_T6.TabIndex = 68
        Me.PictureBox_GC_TM_VP_T6.TabStop = False
        '
        'PictureBox_GC_TM_VP_T5
        '
        Me.PictureBox_GC_TM_VP_T5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_GC_TM_VP_T5.Image = CType(resources.GetObject("PictureBox_GC_TM_VP_T5.Image"), System.Drawing.Image)
        Me.PictureBox_GC_TM_VP_T5.Location = New System.Drawing.Point(317, 217)
        Me.PictureBox_GC_TM_VP_T5.Name = "PictureBox_GC_TM_VP_T5"
        Me.PictureBox_GC_TM_VP_T5.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox_GC_TM_VP_T5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_GC_TM_VP_T5.TabIndex = 67
        Me.PictureBox_GC_TM_VP_T5.TabStop = False
        '
        'PictureBox_GC_TM_VP_T4
        '
        Me.PictureBox_GC_TM_VP_T4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_GC_TM_VP_T4.Image = CType(resources.GetObject("PictureBox_GC_TM_VP_T4.Image"), System.Drawing.Image)
        Me.PictureBox_GC_TM_VP_T4.Location = New System.Drawing.Point(317, 188)
        Me.PictureBox_GC_TM_VP_T4.Name = "PictureBox_GC_TM_VP_T4"
        Me.PictureBox_GC_TM_VP_T4.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox_GC_TM_VP_T4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_GC_TM_VP_T4.TabIndex = 66
        Me.PictureBox_GC_TM_VP_T4.TabStop = False
        '
        'PictureBox_GC_TM_VP_T3
        '
        Me.PictureBox_GC_TM_VP_T3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_GC_TM_VP_T3.Image = CType(resources.GetObject("PictureBox_GC_TM_VP_T3.Image"), System.Drawing.Image)
        Me.PictureBox_GC_TM_VP_T3.Location = New System.Drawing.Point(317, 159)
        Me.PictureBox_GC_TM_VP_T3.Name = "PictureBox_GC_TM_VP_T3"
        Me.PictureBox_GC_TM_VP_T3.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox_GC_TM_VP_T3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_GC_TM_VP_T3.TabIndex = 65
        Me.PictureBox_GC_TM_VP_T3.TabStop = False
        '
        'PictureBox_GC_TM_VP_T2
        '
        Me.PictureBox_GC_TM_VP_T2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_GC_TM_VP_T2.Image = CType(resources.GetObject("PictureBox_GC_TM_VP_T2.Image"), System.Drawing.Image)
        Me.PictureBox_GC_TM_VP_T2.Location = New System.Drawing.Point(317, 130)
        Me.PictureBox_GC_TM_VP_T2.Name = "PictureBox_GC_TM_VP_T2"
        Me.PictureBox_GC_TM_VP_T2.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox_GC_TM_VP_T2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_GC_TM_VP_T2.TabIndex = 64
        Me.PictureBox_GC_TM_VP_T2.TabStop = False
        '
        'PictureBox_GC_TM_VP_T1
        '
        Me.PictureBox_GC_TM_VP_T1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_GC_TM_VP_T1.Image = CType(resources.GetObject("PictureBox_GC_TM_VP_T1.Image"), System.Drawing.Image)
        Me.PictureBox_GC_TM_VP_T1.Location = New System.Drawing.Point(317, 101)
        Me.PictureBox_GC_TM_VP_T1.Name = "PictureBox_GC_TM_VP_T1"
        Me.PictureBox_GC_TM_VP_T1.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox_GC_TM_VP_T1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_GC_TM_VP_T1.TabIndex = 63
        Me.PictureBox_GC_TM_VP_T1.TabStop = False
        '
        'PictureBox_GC_TM_VP_T0
        '
        Me.PictureBox_GC_TM_VP_T0.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_GC_TM_VP_T0.Image = CType(resources.GetObject("PictureBox_GC_TM_VP_T0.Image"), System.Drawing.Image)
        Me.PictureBox_GC_TM_VP_T0.Location = New System.Drawing.Point(317, 72)
        Me.PictureBox_GC_TM_VP_T0.Name = "PictureBox_GC_TM_VP_T0"
        Me.PictureBox_GC_TM_VP_T0.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox_GC_TM_VP_T0.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_GC_TM_VP_T0.TabIndex = 62
        Me.PictureBox_GC_TM_VP_T0.TabStop = False
        '
        'PictureBox_GC_TM_VP_V2
        '
        Me.PictureBox_GC_TM_VP_V2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_GC_TM_VP_V2.Image = CType(resources.GetObject("PictureBox_GC_TM_VP_V2.Image"), System.Drawing.Image)
        Me.PictureBox_GC_TM_VP_V2.Location = New System.Drawing.Point(317, 43)
        Me.PictureBox_GC_TM_VP_V2.Name = "PictureBox_GC_TM_VP_V2"
        Me.PictureBox_GC_TM_VP_V2.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox_GC_TM_VP_V2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_GC_TM_VP_V2.TabIndex = 61
        Me.PictureBox_GC_TM_VP_V2.TabStop = False
        '
        'RadTextBox_GC_TM_VM_T0
        '
        Me.RadTextBox_GC_TM_VM_T0.Location = New System.Drawing.Point(211, 364)
        Me.RadTextBox_GC_TM_VM_T0.Name = "RadTextBox_GC_TM_VM_T0"
        Me.RadTextBox_GC_TM_VM_T0.Size = New System.Drawing.Size(100, 20)
        Me.RadTextBox_GC_TM_VM_T0.TabIndex = 16
        Me.RadTextBox_GC_TM_VM_T0.TabStop = False
        Me.RadTextBox_GC_TM_VM_T0.Text = "0"
        Me.RadTextBox_GC_TM_VM_T0.ThemeName = "Breeze"
        '
        'RadTextBox_GC_TM_VP_T5
        '
        Me.RadTextBox_GC_TM_VP_T5.Location = New System.Drawing.Point(211, 219)
        Me.RadTextBox_GC_TM_VP_T5.Name = "RadTextBox_GC_TM_VP_T5"
        Me.RadTextBox_GC_TM_VP_T5.Size = New System.Drawing.Size(100, 20)
        Me.RadTextBox_GC_TM_VP_T5.TabIndex = 11
        Me.RadTextBox_GC_TM_VP_T5.TabStop = False
        Me.RadTextBox_GC_TM_VP_T5.Text = "0"
        Me.RadTextBox_GC_TM_VP_T5.ThemeName = "Breeze"
        '
        'RadTextBox_GC_TM_VK_T0
        '
        Me.RadTextBox_GC_TM_VK_T0.Location = New System.Drawing.Point(211, 335)
        Me.RadTextBox_GC_TM_VK_T0.Name = "RadTextBox_GC_TM_VK_T0"
        Me.RadTextBox_GC_TM_VK_T0.Size = New System.Drawing.Size(100, 20)
        Me.RadTextBox_GC_TM_VK_T0.TabIndex = 15
        Me.RadTextBox_GC_TM_VK_T0.TabStop = False
        Me.RadTextBox_GC_TM_VK_T0.Text = "0"
        Me.RadTextBox_GC_TM_VK_T0.ThemeName = "Breeze"
        '
        'RadTextBox_GC_TM_VP_TB
        '
        Me.RadTextBox_GC_TM_VP_TB.Location = New System.Drawing.Point(211, 306)
        Me.RadTextBox_GC_TM_VP_TB.Name = "RadTextBox_GC_TM_VP_TB"
        Me.RadTextBox_GC_TM_VP_TB.Size = New System.Drawing.Size(100, 20)
        Me.RadTextBox_GC_TM_VP_TB.TabIndex = 14
        Me.RadTextBox_GC_TM_VP_TB.TabStop = False
        Me.RadTextBox_GC_TM_VP_TB.Text = "0"
        Me.RadTextBox_GC_TM_VP_TB.ThemeName = "Breeze"
        '
        'RadTextBox_GC_TM_VP_T7
        '
        Me.RadTextBox_GC_TM_VP_T7.Location = New System.Drawing.Point(211, 277)
        Me.RadTextBox_GC_TM_VP_T7.Name = "RadTextBox_GC_TM_VP_T7"
        Me.RadTextBox_GC_TM_VP_T7.Size = New System.Drawing.Size(100, 20)
        Me.RadTextBox_GC_TM_VP_T7.TabIndex = 13
        Me.RadTextBox_GC_TM_VP_T7.TabStop = False
        Me.RadTextBox_GC_TM_VP_T7.Text = "0"
        Me.RadTextBox_GC_TM_VP_T7.ThemeName = "Breeze"
        '
        'RadTextBox_GC_TM_VP_T6
        '
        Me.RadTextBox_GC_TM_VP_T6.Location = New System.Drawing.Point(211, 248)
        Me.RadTextBox_GC_TM_VP_T6.Name = "RadTextBox_GC_TM_VP_T6"
        Me.RadTextBox_GC_TM_VP_T6.Size = New System.Drawing.Size(100, 20)
        Me.RadTextBox_GC_TM_VP_T6.TabIndex = 12
        Me.RadTextBox_GC_TM_VP_T6.TabStop = False
        Me.RadTextBox_GC_TM_VP_T6.Text = "0"
        Me.RadTextBox_GC_TM_VP_T6.ThemeName = "Breeze"
        '
        'RadTextBox_GC_TM_VP_T4
        '
        Me.RadTextBox_GC_TM_VP_T4.Location = New System.Drawing.Point(211, 190)
        Me.RadTextBox_GC_TM_VP_T4.Name = "RadTextBox_GC_TM_VP_T4"
        Me.RadTextBox_GC_TM_VP_T4.Size = New System.Drawing.Size(100, 20)
        Me.RadTextBox_GC_TM_VP_T4.TabIndex = 10
        Me.RadTextBox_GC_TM_VP_T4.TabStop = False
        Me.RadTextBox_GC_TM_VP_T4.Text = "0"
        Me.RadTextBox_GC_TM_VP_T4.ThemeName = "Breeze"
        '
        'RadTextBox_GC_TM_VP_T3
        '
        Me.RadTextBox_GC_TM_VP_T3.Location = New System.Drawing.Point(211, 161)
        Me.RadTextBox_GC_TM_VP_T3.Name = "RadTextBox_GC_TM_VP_T3"
        Me.RadTextBox_GC_TM_VP_T3.Size = New System.Drawing.Size(100, 20)
        Me.RadTextBox_GC_TM_VP_T3.TabIndex = 9
        Me.RadTextBox_GC_TM_VP_T3.TabStop = False
        Me.RadTextBox_GC_TM_VP_T3.Text = "0"
        Me.RadTextBox_GC_TM_VP_T3.ThemeName = "Breeze"
        '
        'RadTextBox_GC_TM_VP_T2
        '
        Me.RadTextBox_GC_TM_VP_T2.Location = New System.Drawing.Point(211, 132)
        Me.RadTextBox_GC_TM_VP_T2.Name = "RadTextBox_GC_TM_VP_T2"
        Me.RadTextBox_GC_TM_VP_T2.Size = New System.Drawing.Size(100, 20)
        Me.RadTextBox_GC_TM_VP_T2.TabIndex = 8
        Me.RadTextBox_GC_TM_VP_T2.TabStop = False
        Me.RadTextBox_GC_TM_VP_T2.Text = "0"
        Me.RadTextBox_GC_TM_VP_T2.ThemeName = "Breeze"
        '
        'RadTextBox_GC_TM_VP_T1
        '
        Me.RadTextBox_GC_TM_VP_T1.Location = New System.Drawing.Point(211, 103)
        Me.RadTextBox_GC_TM_VP_T1.Name = "RadTextBox_GC_TM_VP_T1"
        Me.RadTextBox_GC_TM_VP_T1.Size = New System.Drawing.Size(100, 20)
        Me.RadTextBox_GC_TM_VP_T1.TabIndex = 7
        Me.RadTextBox_GC_TM_VP_T1.TabStop = False
        Me.RadTextBox_GC_TM_VP_T1.Text = "0"
        Me.RadTextBox_GC_TM_VP_T1.ThemeName = "Breeze"
        '
        'RadTextBox_GC_TM_VP_T0
        '
        Me.RadTextBox_GC_TM_VP_T0.Location = New System.Drawing.Point(211, 74)
        Me.RadTextBox_GC_TM_VP_T0.Name = "RadTextBox_GC_TM_VP_T0"
        Me.RadTextBox_GC_TM_VP_T0.Size = New System.Drawing.Size(100, 20)
        Me.RadTextBox_GC_TM_VP_T0.TabIndex = 6
        Me.RadTextBox_GC_TM_VP_T0.TabStop = False
        Me.RadTextBox_GC_TM_VP_T0.Text = "0"
        Me.RadTextBox_GC_TM_VP_T0.ThemeName = "Breeze"
        '
        'RadTextBox_GC_TM_VP_V2
        '
        Me.RadTextBox_GC_TM_VP_V2.Location = New System.Drawing.Point(211, 45)
        Me.RadTextBox_GC_TM_VP_V2.Name = "RadTextBox_GC_TM_VP_V2"
        Me.RadTextBox_GC_TM_VP_V2.Size = New System.Drawing.Size(100, 20)
        Me.RadTextBox_GC_TM_VP_V2.TabIndex = 5
        Me.RadTextBox_GC_TM_VP_V2.TabStop = False
        Me.RadTextBox_GC_TM_VP_V2.Text = "0"
        Me.RadTextBox_GC_TM_VP_V2.ThemeName = "Breeze"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Location = New System.Drawing.Point(7, 366)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(191, 13)
        Me.Label55.TabIndex = 50
        Me.Label55.Text = "Team (Normal) Code_T0 (2nd Analysis)"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Location = New System.Drawing.Point(7, 337)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(187, 13)
        Me.Label56.TabIndex = 49
        Me.Label56.Text = "Team (Normal) Code_T0 (1st Analysis)"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Location = New System.Drawing.Point(7, 308)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(156, 13)
        Me.Label39.TabIndex = 48
        Me.Label39.Text = "Team (Ball For Team) Code_TB"
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.BackColor = System.Drawing.Color.Transparent
        Me.Label41.Location = New System.Drawing.Point(7, 279)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(179, 13)
        Me.Label41.TabIndex = 47
        Me.Label41.Text = "Team (And Country Name) Code_T7"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Location = New System.Drawing.Point(6, 250)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(123, 13)
        Me.Label43.TabIndex = 46
        Me.Label43.Text = "Team (Normal) Code_T6"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.BackColor = System.Drawing.Color.Transparent
        Me.Label44.Location = New System.Drawing.Point(6, 221)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(123, 13)
        Me.Label44.TabIndex = 45
        Me.Label44.Text = "Team (Normal) Code_T5"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.BackColor = System.Drawing.Color.Transparent
        Me.Label46.Location = New System.Drawing.Point(6, 192)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(142, 13)
        Me.Label46.TabIndex = 44
        Me.Label46.Text = "Team (Now Team) Code_T4"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Location = New System.Drawing.Point(6, 163)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(145, 13)
        Me.Label47.TabIndex = 43
        Me.Label47.Text = "Team (Shout,Long) Code_T3"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.BackColor = System.Drawing.Color.Transparent
        Me.Label48.Location = New System.Drawing.Point(6, 134)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(110, 13)
        Me.Label48.TabIndex = 42
        Me.Label48.Text = "Team (Fast) Code_T2"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Location = New System.Drawing.Point(6, 105)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(151, 13)
        Me.Label49.TabIndex = 41
        Me.Label49.Text = "Team (Normal,Short) Code_T1"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Location = New System.Drawing.Point(6, 47)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(125, 13)
        Me.Label50.TabIndex = 39
        Me.Label50.Text = "Team (Against) Code_V2"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Location = New System.Drawing.Point(6, 76)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(123, 13)
        Me.Label51.TabIndex = 40
        Me.Label51.Text = "Team (Normal) Code_T0"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Location = New System.Drawing.Point(6, 18)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(123, 13)
        Me.Label52.TabIndex = 38
        Me.Label52.Text = "Team (Normal) Code_V1"
        '
        'Frm_GC_TM_Add
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(362, 602)
        Me.Controls.Add(Me.RadScrollablePanel1)
        Me.Name = "Frm_GC_TM_Add"
        Me.RootElement.ApplyShapeToControl = True
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add Team"
        Me.ThemeName = "Breeze"
        Me.RadScrollablePanel1.PanelContainer.ResumeLayout(False)
        CType(Me.RadScrollablePanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadScrollablePanel1.ResumeLayout(False)
        Me.RadScrollablePanel1.PerformLayout()
        CType(Me.RadButton_GC_TM_Apply, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_GC_TM_TS.ResumeLayout(False)
        Me.GroupBox_GC_TM_TS.PerformLayout()
        CType(Me.RadDropDownList_GC_TM_TeamName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadDropDownList_GC_TM_TeamType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadSpinEditor_GC_TM_TeamId, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_GC_TM_RS.ResumeLayout(False)
        Me.GroupBox_GC_TM_RS.PerformLayout()
        CType(Me.RadSeparator13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadSeparator12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadSeparator11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadSeparator10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadSeparator9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadSeparator8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadSeparator7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadSeparator6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadSeparator5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadSeparator4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadSeparator3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadSeparator2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_GC_TM_VP_V1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTextBox_GC_TM_VP_V1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadSeparator1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_GC_TM_VM_T0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_GC_TM_VK_T0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_GC_TM_VP_TB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_GC_TM_VP_T7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_GC_TM_VP_T6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_GC_TM_VP_T5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_GC_TM_VP_T4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_GC_TM_VP_T3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_GC_TM_VP_T2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_GC_TM_VP_T1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_GC_TM_VP_T0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_GC_TM_VP_V2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTextBox_GC_TM_VM_T0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTextBox_GC_TM_VP_T5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTextBox_GC_TM_VK_T0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTextBox_GC_TM_VP_TB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTextBox_GC_TM_VP_T7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTextBox_GC_TM_VP_T6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTextBox_GC_TM_VP_T4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTextBox_GC_TM_VP_T3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTextBox_GC_TM_VP_T2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTextBox_GC_TM_VP_T1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTextBox_GC_TM_VP_T0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTextBox_GC_TM_VP_V2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RadScrollablePanel1 As Telerik.WinControls.UI.RadScrollablePanel
    Friend WithEvents RadButton_GC_TM_Apply As Telerik.WinControls.UI.RadButton
    Friend WithEvents GroupBox_GC_TM_TS As System.Windows.Forms.GroupBox
    Friend WithEvents RadDropDownList_GC_TM_TeamType As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents RadSpinEditor_GC_TM_TeamId As Telerik.WinControls.UI.RadSpinEditor
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents GroupBox_GC_TM_RS As System.Windows.Forms.GroupBox
    Friend WithEvents RadSeparator13 As Telerik.WinControls.UI.RadSeparator
    Friend WithEvents RadSeparator12 As Telerik.WinControls.UI.RadSeparator
    Friend WithEvents RadSeparator11 As Telerik.WinControls.UI.RadSeparator
    Friend WithEvents RadSeparator10 As Telerik.WinControls.UI.RadSeparator
    Friend WithEvents RadSeparator9 As Telerik.WinControls.UI.RadSeparator
    Friend WithEvents RadSeparator8 As Telerik.WinControls.UI.RadSeparator
    Friend WithEvents RadSeparator7 As Telerik.WinControls.UI.RadSeparator
    Friend WithEvents RadSeparator6 As Telerik.WinControls.UI.RadSeparator
    Friend WithEvents RadSeparator5 As Telerik.WinControls.UI.RadSeparator
    Friend WithEvents RadSeparator4 As Telerik.WinControls.UI.RadSeparator
    Friend WithEvents RadSeparator3 As Telerik.WinControls.UI.RadSeparator
    Friend WithEvents RadSeparator2 As Telerik.WinControls.UI.RadSeparator
    Friend WithEvents PictureBox_GC_TM_VP_V1 As System.Windows.Forms.PictureBox
    Friend WithEvents RadTextBox_GC_TM_VP_V1 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadSeparator1 As Telerik.WinControls.UI.RadSeparator
    Friend WithEvents PictureBox_GC_TM_VM_T0 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_GC_TM_VK_T0 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_GC_TM_VP_TB As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_GC_TM_VP_T7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_GC_TM_VP_T6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_GC_TM_VP_T5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_GC_TM_VP_T4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_GC_TM_VP_T3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_GC_TM_VP_T2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_GC_TM_VP_T1 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_GC_TM_VP_T0 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox_GC_TM_VP_V2 As System.Windows.Forms.PictureBox
    Friend WithEvents RadTextBox_GC_TM_VM_T0 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTextBox_GC_TM_VP_T5 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTextBox_GC_TM_VK_T0 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTextBox_GC_TM_VP_TB As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTextBox_GC_TM_VP_T7 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTextBox_GC_TM_VP_T6 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTextBox_GC_TM_VP_T4 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTextBox_GC_TM_VP_T3 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTextBox_GC_TM_VP_T2 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTextBox_GC_TM_VP_T1 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTextBox_GC_TM_VP_T0 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTextBox_GC_TM_VP_V2 As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents RadDropDownList_GC_TM_TeamName As Telerik.WinControls.UI.RadDropDownList
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
