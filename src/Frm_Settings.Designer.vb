<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Settings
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Frm_Settings))
        Me.BreezeTheme1 = New Telerik.WinControls.Themes.BreezeTheme()
        Me.RadGroupBox1 = New Telerik.WinControls.UI.RadGroupBox()
        Me.RadGroupBox3 = New Telerik.WinControls.UI.RadGroupBox()
        Me.PictureBox_Settings_Info_KF_img = New System.Windows.Forms.PictureBox()
        Me.RadButton_Settings_Close_KF_img = New Telerik.WinControls.UI.RadButton()
        Me.RadTextBox_KF_img = New Telerik.WinControls.UI.RadTextBox()
        Me.RadButton_Settings_KS = New Telerik.WinControls.UI.RadButton()
        Me.RadGroupBox2 = New Telerik.WinControls.UI.RadGroupBox()
        Me.RadButton_Settings_Close__GF_img = New Telerik.WinControls.UI.RadButton()
        Me.PictureBox_Settings_Info_GF_img = New System.Windows.Forms.PictureBox()
        Me.RadTextBox_GF_img = New Telerik.WinControls.UI.RadTextBox()
        Me.RadButton_Settings_GS = New Telerik.WinControls.UI.RadButton()
        Me.RadGroupBox4 = New Telerik.WinControls.UI.RadGroupBox()
        Me.PictureBox_Settings_Info_GF_Commimg = New System.Windows.Forms.PictureBox()
        Me.RadButton_Settings_Close_CommentaryFile = New Telerik.WinControls.UI.RadButton()
        Me.RadTextBox_GF_ComFile = New Telerik.WinControls.UI.RadTextBox()
        Me.RadButton_Settings_Commentary = New Telerik.WinControls.UI.RadButton()
        Me.RadGroupBox5 = New Telerik.WinControls.UI.RadGroupBox()
        Me.RadButton_Settings_Close_Database = New Telerik.WinControls.UI.RadButton()
        Me.RadTextBox_Database = New Telerik.WinControls.UI.RadTextBox()
        Me.RadButton_Settings_Database = New Telerik.WinControls.UI.RadButton()
        Me.RadRadioButton_Settings_Database_dt0f = New Telerik.WinControls.UI.RadRadioButton()
        Me.RadRadioButton_Settings_Database_edit = New Telerik.WinControls.UI.RadRadioButton()
        Me.RadButton_Settings_Ok = New Telerik.WinControls.UI.RadButton()
        Me.RadButton_Settings_Cancel = New Telerik.WinControls.UI.RadButton()
        Me.RadGroupBox6 = New Telerik.WinControls.UI.RadGroupBox()
        Me.RadGroupBox9 = New Telerik.WinControls.UI.RadGroupBox()
        Me.RadRadioButton_Settings_Preview_1 = New Telerik.WinControls.UI.RadRadioButton()
        Me.RadRadioButton_Settings_Preview_0 = New Telerik.WinControls.UI.RadRadioButton()
        Me.RadGroupBox8 = New Telerik.WinControls.UI.RadGroupBox()
        Me.RadRadioButton_Settings_Export_1 = New Telerik.WinControls.UI.RadRadioButton()
        Me.RadRadioButton_Settings_Export_0 = New Telerik.WinControls.UI.RadRadioButton()
        Me.RadGroupBox7 = New Telerik.WinControls.UI.RadGroupBox()
        Me.RadRadioButton_Settings_Import_1 = New Telerik.WinControls.UI.RadRadioButton()
        Me.RadRadioButton_Settings_Import_0 = New Telerik.WinControls.UI.RadRadioButton()
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox1.SuspendLayout()
        CType(Me.RadGroupBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox3.SuspendLayout()
        CType(Me.PictureBox_Settings_Info_KF_img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton_Settings_Close_KF_img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTextBox_KF_img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton_Settings_KS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGroupBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox2.SuspendLayout()
        CType(Me.RadButton_Settings_Close__GF_img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox_Settings_Info_GF_img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTextBox_GF_img, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton_Settings_GS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGroupBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox4.SuspendLayout()
        CType(Me.PictureBox_Settings_Info_GF_Commimg, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton_Settings_Close_CommentaryFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTextBox_GF_ComFile, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton_Settings_Commentary, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGroupBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox5.SuspendLayout()
        CType(Me.RadButton_Settings_Close_Database, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadTextBox_Database, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton_Settings_Database, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadRadioButton_Settings_Database_dt0f, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadRadioButton_Settings_Database_edit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton_Settings_Ok, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadButton_Settings_Cancel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGroupBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox6.SuspendLayout()
        CType(Me.RadGroupBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox9.SuspendLayout()
        CType(Me.RadRadioButton_Settings_Preview_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadRadioButton_Settings_Preview_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGroupBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox8.SuspendLayout()
        CType(Me.RadRadioButton_Settings_Export_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadRadioButton_Settings_Export_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadGroupBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadGroupBox7.SuspendLayout()
        CType(Me.RadRadioButton_Settings_Import_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadRadioButton_Settings_Import_0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadGroupBox1
        '
        Me.RadGroupBox1.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox1.Controls.Add(Me.RadGroupBox3)
        Me.RadGroupBox1.Controls.Add(Me.RadGroupBox2)
        Me.RadGroupBox1.FooterImageIndex = -1
        Me.RadGroupBox1.FooterImageKey = ""
        Me.RadGroupBox1.HeaderImageIndex = -1
        Me.RadGroupBox1.HeaderImageKey = ""
        Me.RadGroupBox1.HeaderMargin = New System.Windows.Forms.Padding(0)
        Me.RadGroupBox1.HeaderText = "Sound Settings"
        Me.RadGroupBox1.Location = New System.Drawing.Point(12, 2)
        Me.RadGroupBox1.Name = "RadGroupBox1"
        Me.RadGroupBox1.Padding = New System.Windows.Forms.Padding(2, 18, 2, 2)
        Me.RadGroupBox1.Size = New System.Drawing.Size(613, 196)
        Me.RadGroupBox1.TabIndex = 0
        Me.RadGroupBox1.Text = "Sound Settings"
        Me.RadGroupBox1.ThemeName = "Breeze"
        '
        'RadGroupBox3
        '
        Me.RadGroupBox3.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox3.Controls.Add(Me.PictureBox_Settings_Info_KF_img)
        Me.RadGroupBox3.Controls.Add(Me.RadButton_Settings_Close_KF_img)
        Me.RadGroupBox3.Controls.Add(Me.RadTextBox_KF_img)
        Me.RadGroupBox3.Controls.Add(Me.RadButton_Settings_KS)
        Me.RadGroupBox3.FooterImageIndex = -1
        Me.RadGroupBox3.FooterImageKey = ""
        Me.RadGroupBox3.HeaderImageIndex = -1
        Me.RadGroupBox3.HeaderImageKey = ""
        Me.RadGroupBox3.HeaderMargin = New System.Windows.Forms.Padding(0)
        Me.RadGroupBox3.HeaderText = "Kitserver Settings"
        Me.RadGroupBox3.Location = New System.Drawing.Point(5, 111)
        Me.RadGroupBox3.Name = "RadGroupBox3"
        Me.RadGroupBox3.Padding = New System.Windows.Forms.Padding(2, 18, 2, 2)
        Me.RadGroupBox3.Size = New System.Drawing.Size(594, 64)
        Me.RadGroupBox3.TabIndex = 2
        Me.RadGroupBox3.Text = "Kitserver Settings"
        Me.RadGroupBox3.ThemeName = "Breeze"
        '
        'PictureBox_Settings_Info_KF_img
        '
        Me.PictureBox_Settings_Info_KF_img.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_Settings_Info_KF_img.Image = CType(resources.GetObject("PictureBox_Settings_Info_KF_img.Image"), System.Drawing.Image)
        Me.PictureBox_Settings_Info_KF_img.Location = New System.Drawing.Point(557, 24)
        Me.PictureBox_Settings_Info_KF_img.Name = "PictureBox_Settings_Info_KF_img"
        Me.PictureBox_Settings_Info_KF_img.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox_Settings_Info_KF_img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Settings_Info_KF_img.TabIndex = 79
        Me.PictureBox_Settings_Info_KF_img.TabStop = False
        '
        'RadButton_Settings_Close_KF_img
        '
        Me.RadButton_Settings_Close_KF_img.Image = CType(resources.GetObject("RadButton_Settings_Close_KF_img.Image"), System.Drawing.Image)
        Me.RadButton_Settings_Close_KF_img.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadButton_Settings_Close_KF_img.Location = New System.Drawing.Point(523, 24)
        Me.RadButton_Settings_Close_KF_img.Name = "RadButton_Settings_Close_KF_img"
        Me.RadButton_Settings_Close_KF_img.Size = New System.Drawing.Size(21, 24)
        Me.RadButton_Settings_Close_KF_img.TabIndex = 78
        Me.RadButton_Settings_Close_KF_img.ThemeName = "Breeze"
        '
        'RadTextBox_KF_img
        '
        Me.RadTextBox_KF_img.Location = New System.Drawing.Point(86, 26)
        Me.RadTextBox_KF_img.Name = "RadTextBox_KF_img"
        Me.RadTextBox_KF_img.NullText = "Select Kitserver 'img' Folder..."
        Me.RadTextBox_KF_img.ReadOnly = True
        Me.RadTextBox_KF_img.Size = New System.Drawing.Size(431, 20)
        Me.RadTextBox_KF_img.TabIndex = 5
        Me.RadTextBox_KF_img.TabStop = False
        Me.RadTextBox_KF_img.ThemeName = "Breeze"
        '
        'RadButton_Settings_KS
        '
        Me.RadButton_Settings_KS.Location = New System.Drawing.Point(5, 24)
        Me.RadButton_Settings_KS.Name = "RadButton_Settings_KS"
        Me.RadButton_Settings_KS.Size = New System.Drawing.Size(75, 24)
        Me.RadButton_Settings_KS.TabIndex = 3
        Me.RadButton_Settings_KS.Text = "Browse..."
        Me.RadButton_Settings_KS.ThemeName = "Breeze"
        '
        'RadGroupBox2
        '
        Me.RadGroupBox2.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox2.Controls.Add(Me.RadButton_Settings_Close__GF_img)
        Me.RadGroupBox2.Controls.Add(Me.PictureBox_Settings_Info_GF_img)
        Me.RadGroupBox2.Controls.Add(Me.RadTextBox_GF_img)
        Me.RadGroupBox2.Controls.Add(Me.RadButton_Settings_GS)
        Me.RadGroupBox2.FooterImageIndex = -1
        Me.RadGroupBox2.FooterImageKey = ""
        Me.RadGroupBox2.HeaderImageIndex = -1
        Me.RadGroupBox2.HeaderImageKey = ""
        Me.RadGroupBox2.HeaderMargin = New System.Windows.Forms.Padding(0)
        Me.RadGroupBox2.HeaderText = "Game Settings"
        Me.RadGroupBox2.Location = New System.Drawing.Point(5, 25)
        Me.RadGroupBox2.Name = "RadGroupBox2"
        Me.RadGroupBox2.Padding = New System.Windows.Forms.Padding(2, 18, 2, 2)
        Me.RadGroupBox2.Size = New System.Drawing.Size(594, 64)
        Me.RadGroupBox2.TabIndex = 1
        Me.RadGroupBox2.Text = "Game Settings"
        Me.RadGroupBox2.ThemeName = "Breeze"
        '
        'RadButton_Settings_Close__GF_img
        '
        Me.RadButton_Settings_Close__GF_img.Image = CType(resources.GetObject("RadButton_Settings_Close__GF_img.Image"), System.Drawing.Image)
        Me.RadButton_Settings_Close__GF_img.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadButton_Settings_Close__GF_img.Location = New System.Drawing.Point(523, 24)
        Me.RadButton_Settings_Close__GF_img.Name = "RadButton_Settings_Close__GF_img"
        Me.RadButton_Settings_Close__GF_img.Size = New System.Drawing.Size(21, 24)
        Me.RadButton_Settings_Close__GF_img.TabIndex = 83
        Me.RadButton_Settings_Close__GF_img.ThemeName = "Breeze"
        '
        'PictureBox_Settings_Info_GF_img
        '
        Me.PictureBox_Settings_Info_GF_img.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_Settings_Info_GF_img.Image = CType(resources.GetObject("PictureBox_Settings_Info_GF_img.Image"), System.Drawing.Image)
        Me.PictureBox_Settings_Info_GF_img.Location = New System.Drawing.Point(557, 24)
        Me.PictureBox_Settings_Info_GF_img.Name = "PictureBox_Settings_Info_GF_img"
        Me.PictureBox_Settings_Info_GF_img.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox_Settings_Info_GF_img.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Settings_Info_GF_img.TabIndex = 81
        Me.PictureBox_Settings_Info_GF_img.TabStop = False
        '
        'RadTextBox_GF_img
        '
        Me.RadTextBox_GF_img.Location = New System.Drawing.Point(86, 26)
        Me.RadTextBox_GF_img.Name = "RadTextBox_GF_img"
        Me.RadTextBox_GF_img.NullText = "Select Game 'img' Folder..."
        Me.RadTextBox_GF_img.ReadOnly = True
        Me.RadTextBox_GF_img.Size = New System.Drawing.Size(431, 20)
        Me.RadTextBox_GF_img.TabIndex = 4
        Me.RadTextBox_GF_img.TabStop = False
        Me.RadTextBox_GF_img.ThemeName = "Breeze"
        '
        'RadButton_Settings_GS
        '
        Me.RadButton_Settings_GS.Location = New System.Drawing.Point(5, 24)
        Me.RadButton_Settings_GS.Name = "RadButton_Settings_GS"
        Me.RadButton_Settings_GS.Size = New System.Drawing.Size(75, 24)
        Me.RadButton_Settings_GS.TabIndex = 3
        Me.RadButton_Settings_GS.Text = "Browse..."
        Me.RadButton_Settings_GS.ThemeName = "Breeze"
        '
        'RadGroupBox4
        '
        Me.RadGroupBox4.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox4.Controls.Add(Me.PictureBox_Settings_Info_GF_Commimg)
        Me.RadGroupBox4.Controls.Add(Me.RadButton_Settings_Close_CommentaryFile)
        Me.RadGroupBox4.Controls.Add(Me.RadTextBox_GF_ComFile)
        Me.RadGroupBox4.Controls.Add(Me.RadButton_Settings_Commentary)
        Me.RadGroupBox4.FooterImageIndex = -1
        Me.RadGroupBox4.FooterImageKey = ""
        Me.RadGroupBox4.HeaderImageIndex = -1
        Me.RadGroupBox4.HeaderImageKey = ""
        Me.RadGroupBox4.HeaderMargin = New System.Windows.Forms.Padding(0)
        Me.RadGroupBox4.HeaderText = "Commentary Settings"
        Me.RadGroupBox4.Location = New System.Drawing.Point(5, 23)
        Me.RadGroupBox4.Name = "RadGroupBox4"
        Me.RadGroupBox4.Padding = New System.Windows.Forms.Padding(2, 18, 2, 2)
        Me.RadGroupBox4.Size = New System.Drawing.Size(594, 64)
        Me.RadGroupBox4.TabIndex = 3
        Me.RadGroupBox4.Text = "Commentary Settings"
        Me.RadGroupBox4.ThemeName = "Breeze"
        '
        'PictureBox_Settings_Info_GF_Commimg
        '
        Me.PictureBox_Settings_Info_GF_Commimg.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox_Settings_Info_GF_Commimg.Image = CType(resources.GetObject("PictureBox_Settings_Info_GF_Commimg.Image"), System.Drawing.Image)
        Me.PictureBox_Settings_Info_GF_Commimg.Location = New System.Drawing.Point(557, 24)
        Me.PictureBox_Settings_Info_GF_Commimg.Name = "PictureBox_Settings_Info_GF_Commimg"
        Me.PictureBox_Settings_Info_GF_Commimg.Size = New System.Drawing.Size(24, 24)
        Me.PictureBox_Settings_Info_GF_Commimg.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox_Settings_Info_GF_Commimg.TabIndex = 80
        Me.PictureBox_Settings_Info_GF_Commimg.TabStop = False
        '
        'RadButton_Settings_Close_CommentaryFile
        '
        Me.RadButton_Settings_Close_CommentaryFile.Image = CType(resources.GetObject("RadButton_Settings_Close_CommentaryFile.Image"), System.Drawing.Image)
        Me.RadButton_Settings_Close_CommentaryFile.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadButton_Settings_Close_CommentaryFile.Location = New System.Drawing.Point(523, 24)
        Me.RadButton_Settings_Close_CommentaryFile.Name = "RadButton_Settings_Close_CommentaryFile"
        Me.RadButton_Settings_Close_CommentaryFile.Size = New System.Drawing.Size(21, 24)
        Me.RadButton_Settings_Close_CommentaryFile.TabIndex = 82
        Me.RadButton_Settings_Close_CommentaryFile.ThemeName = "Breeze"
        '
        'RadTextBox_GF_ComFile
        '
        Me.RadTextBox_GF_ComFile.Location = New System.Drawing.Point(86, 26)
        Me.RadTextBox_GF_ComFile.Name = "RadTextBox_GF_ComFile"
        Me.RadTextBox_GF_ComFile.NullText = "Select Dt00_x.img File..."
        Me.RadTextBox_GF_ComFile.ReadOnly = True
        Me.RadTextBox_GF_ComFile.Size = New System.Drawing.Size(431, 20)
        Me.RadTextBox_GF_ComFile.TabIndex = 5
        Me.RadTextBox_GF_ComFile.TabStop = False
        Me.RadTextBox_GF_ComFile.ThemeName = "Breeze"
        '
        'RadButton_Settings_Commentary
        '
        Me.RadButton_Settings_Commentary.Location = New System.Drawing.Point(5, 24)
        Me.RadButton_Settings_Commentary.Name = "RadButton_Settings_Commentary"
        Me.RadButton_Settings_Commentary.Size = New System.Drawing.Size(75, 24)
        Me.RadButton_Settings_Commentary.TabIndex = 3
        Me.RadButton_Settings_Commentary.Text = "Browse..."
        Me.RadButton_Settings_Commentary.ThemeName = "Breeze"
        '
        'RadGroupBox5
        '
        Me.RadGroupBox5.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox5.Controls.Add(Me.RadButton_Settings_Close_Database)
        Me.RadGroupBox5.Controls.Add(Me.RadTextBox_Database)
        Me.RadGroupBox5.Controls.Add(Me.RadButton_Settings_Database)
        Me.RadGroupBox5.Controls.Add(Me.RadRadioButton_Settings_Database_dt0f)
        Me.RadGroupBox5.Controls.Add(Me.RadRadioButton_Settings_Database_edit)
        Me.RadGroupBox5.FooterImageIndex = -1
        Me.RadGroupBox5.FooterImageKey = ""
        Me.RadGroupBox5.HeaderImageIndex = -1
        Me.RadGroupBox5.HeaderImageKey = ""
        Me.RadGroupBox5.HeaderMargin = New System.Windows.Forms.Padding(0)
        Me.RadGroupBox5.HeaderText = "Database Settings"
        Me.RadGroupBox5.Location = New System.Drawing.Point(12, 204)
        Me.RadGroupBox5.Name = "RadGroupBox5"
        Me.RadGroupBox5.Padding = New System.Windows.Forms.Padding(2, 18, 2, 2)
        Me.RadGroupBox5.Size = New System.Drawing.Size(613, 110)
        Me.RadGroupBox5.TabIndex = 1
        Me.RadGroupBox5.Text = "Database Settings"
        Me.RadGroupBox5.ThemeName = "Breeze"
        '
        'RadButton_Settings_Close_Database
        '
        Me.RadButton_Settings_Close_Database.Image = CType(resources.GetObject("RadButton_Settings_Close_Database.Image"), System.Drawing.Image)
        Me.RadButton_Settings_Close_Database.ImageAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Me.RadButton_Settings_Close_Database.Location = New System.Drawing.Point(528, 71)
        Me.RadButton_Settings_Close_Database.Name = "RadButton_Settings_Close_Database"
        Me.RadButton_Settings_Close_Database.Size = New System.Drawing.Size(21, 24)
        Me.RadButton_Settings_Close_Database.TabIndex = 84
        Me.RadButton_Settings_Close_Database.ThemeName = "Breeze"
        '
        'RadTextBox_Database
        '
        Me.RadTextBox_Database.Location = New System.Drawing.Point(91, 73)
        Me.RadTextBox_Database.Name = "RadTextBox_Database"
        Me.RadTextBox_Database.NullText = "Select Database..."
        Me.RadTextBox_Database.ReadOnly = True
        Me.RadTextBox_Database.Size = New System.Drawing.Size(431, 20)
        Me.RadTextBox_Database.TabIndex = 6
        Me.RadTextBox_Database.TabStop = False
        Me.RadTextBox_Database.ThemeName = "Breeze"
        '
        'RadButton_Settings_Database
        '
        Me.RadButton_Settings_Database.Location = New System.Drawing.Point(10, 71)
        Me.RadButton_Settings_Database.Name = "RadButton_Settings_Database"
        Me.RadButton_Settings_Database.Size = New System.Drawing.Size(75, 24)
        Me.RadButton_Settings_Database.TabIndex = 5
        Me.RadButton_Settings_Database.Text = "Browse..."
        Me.RadButton_Settings_Database.ThemeName = "Breeze"
        '
        'RadRadioButton_Settings_Database_dt0f
        '
        Me.RadRadioButton_Settings_Database_dt0f.Location = New System.Drawing.Point(10, 47)
        Me.RadRadioButton_Settings_Database_dt0f.Name = "RadRadioButton_Settings_Database_dt0f"
        Me.RadRadioButton_Settings_Database_dt0f.Size = New System.Drawing.Size(110, 18)
        Me.RadRadioButton_Settings_Database_dt0f.TabIndex = 1
        Me.RadRadioButton_Settings_Database_dt0f.Text = "Dt0f  'Folder'"
        Me.RadRadioButton_Settings_Database_dt0f.ThemeName = "Breeze"
        '
        'RadRadioButton_Settings_Database_edit
        '
        Me.RadRadioButton_Settings_Database_edit.Location = New System.Drawing.Point(10, 26)
        Me.RadRadioButton_Settings_Database_edit.Name = "RadRadioButton_Settings_Database_edit"
        Me.RadRadioButton_Settings_Database_edit.Size = New System.Drawing.Size(134, 18)
        Me.RadRadioButton_Settings_Database_edit.TabIndex = 0
        Me.RadRadioButton_Settings_Database_edit.TabStop = True
        Me.RadRadioButton_Settings_Database_edit.Text = "Edit.bin (Decrypted)"
        Me.RadRadioButton_Settings_Database_edit.ThemeName = "Breeze"
        Me.RadRadioButton_Settings_Database_edit.ToggleState = Telerik.WinControls.Enumerations.ToggleState.[On]
        '
        'RadButton_Settings_Ok
        '
        Me.RadButton_Settings_Ok.Location = New System.Drawing.Point(177, 515)
        Me.RadButton_Settings_Ok.Name = "RadButton_Settings_Ok"
        Me.RadButton_Settings_Ok.Size = New System.Drawing.Size(75, 24)
        Me.RadButton_Settings_Ok.TabIndex = 6
        Me.RadButton_Settings_Ok.Text = "Ok"
        Me.RadButton_Settings_Ok.ThemeName = "Breeze"
        '
        'RadButton_Settings_Cancel
        '
        Me.RadButton_Settings_Cancel.Location = New System.Drawing.Point(387, 515)
        Me.RadButton_Settings_Cancel.Name = "RadButton_Settings_Cancel"
        Me.RadButton_Settings_Cancel.Size = New System.Drawing.Size(75, 24)
        Me.RadButton_Settings_Cancel.TabIndex = 7
        Me.RadButton_Settings_Cancel.Text = "Cancel"
        Me.RadButton_Settings_Cancel.ThemeName = "Breeze"
        '
        'RadGroupBox6
        '
        Me.RadGroupBox6.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox6.Controls.Add(Me.RadGroupBox9)
        Me.RadGroupBox6.Controls.Add(Me.RadGroupBox8)
        Me.RadGroupBox6.Controls.Add(Me.RadGroupBox7)
        Me.RadGroupBox6.Controls.Add(Me.RadGroupBox4)
        Me.RadGroupBox6.FooterImageIndex = -1
        Me.RadGroupBox6.FooterImageKey = ""
        Me.RadGroupBox6.HeaderImageIndex = -1
        Me.RadGroupBox6.HeaderImageKey = ""
        Me.RadGroupBox6.HeaderMargin = New System.Windows.Forms.Padding(0)
        Me.RadGroupBox6.HeaderText = "Sound Settings"
        Me.RadGroupBox6.Location = New System.Drawing.Point(12, 320)
        Me.RadGroupBox6.Name = "RadGroupBox6"
        Me.RadGroupBox6.Padding = New System.Windows.Forms.Padding(2, 18, 2, 2)
        Me.RadGroupBox6.Size = New System.Drawing.Size(613, 161)
        Me.RadGroupBox6.TabIndex = 8
        Me.RadGroupBox6.Text = "Sound Settings"
        Me.RadGroupBox6.ThemeName = "Breeze"
        '
        'RadGroupBox9
        '
        Me.RadGroupBox9.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox9.Controls.Add(Me.RadRadioButton_Settings_Preview_1)
        Me.RadGroupBox9.Controls.Add(Me.RadRadioButton_Settings_Preview_0)
        Me.RadGroupBox9.FooterImageIndex = -1
        Me.RadGroupBox9.FooterImageKey = ""
        Me.RadGroupBox9.HeaderImageIndex = -1
        Me.RadGroupBox9.HeaderImageKey = ""
        Me.RadGroupBox9.HeaderMargin = New System.Windows.Forms.Padding(0)
        Me.RadGroupBox9.HeaderText = "Preview Sound Settings"
        Me.RadGroupBox9.Location = New System.Drawing.Point(5, 91)
        Me.RadGroupBox9.Name = "RadGroupBox9"
        Me.RadGroupBox9.Padding = New System.Windows.Forms.Padding(2, 18, 2, 2)
        Me.RadGroupBox9.Size = New System.Drawing.Size(204, 65)
        Me.RadGroupBox9.TabIndex = 6
        Me.RadGroupBox9.Text = "Preview Sound Settings"
        Me.RadGroupBox9.ThemeName = "Breeze"
        '
        'RadRadioButton_Settings_Preview_1
        '
        Me.RadRadioButton_Settings_Preview_1.Location = New System.Drawing.Point(5, 42)
        Me.RadRadioButton_Settings_Preview_1.Name = "RadRadioButton_Settings_Preview_1"
        Me.RadRadioButton_Settings_Preview_1.Size = New System.Drawing.Size(165, 18)
        Me.RadRadioButton_Settings_Preview_1.TabIndex = 3
        Me.RadRadioButton_Settings_Preview_1.Text = "Preview Always From Img"
        Me.RadRadioButton_Settings_Preview_1.ThemeName = "Breeze"
        '
        'RadRadioButton_Settings_Preview_0
        '
        Me.RadRadioButton_Settings_Preview_0.BackColor = System.Drawing.Color.Transparent
        Me.RadRadioButton_Settings_Preview_0.Location = New System.Drawing.Point(5, 21)
        Me.RadRadioButton_Settings_Preview_0.Name = "RadRadioButton_Settings_Preview_0"
        Me.RadRadioButton_Settings_Preview_0.Size = New System.Drawing.Size(193, 18)
        Me.RadRadioButton_Settings_Preview_0.TabIndex = 2
        Me.RadRadioButton_Settings_Preview_0.TabStop = True
        Me.RadRadioButton_Settings_Preview_0.Text = "Preview From Kitserver If File Exist"
        Me.RadRadioButton_Settings_Preview_0.ThemeName = "Breeze"
        Me.RadRadioButton_Settings_Preview_0.ToggleState = Telerik.WinControls.Enumerations.ToggleState.[On]
        '
        'RadGroupBox8
        '
        Me.RadGroupBox8.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox8.Controls.Add(Me.RadRadioButton_Settings_Export_1)
        Me.RadGroupBox8.Controls.Add(Me.RadRadioButton_Settings_Export_0)
        Me.RadGroupBox8.FooterImageIndex = -1
        Me.RadGroupBox8.FooterImageKey = ""
        Me.RadGroupBox8.HeaderImageIndex = -1
        Me.RadGroupBox8.HeaderImageKey = ""
        Me.RadGroupBox8.HeaderMargin = New System.Windows.Forms.Padding(0)
        Me.RadGroupBox8.HeaderText = "Export Sound Settings"
        Me.RadGroupBox8.Location = New System.Drawing.Point(402, 91)
        Me.RadGroupBox8.Name = "RadGroupBox8"
        Me.RadGroupBox8.Padding = New System.Windows.Forms.Padding(2, 18, 2, 2)
        Me.RadGroupBox8.Size = New System.Drawing.Size(197, 65)
        Me.RadGroupBox8.TabIndex = 5
        Me.RadGroupBox8.Text = "Export Sound Settings"
        Me.RadGroupBox8.ThemeName = "Breeze"
        '
        'RadRadioButton_Settings_Export_1
        '
        Me.RadRadioButton_Settings_Export_1.Location = New System.Drawing.Point(5, 42)
        Me.RadRadioButton_Settings_Export_1.Name = "RadRadioButton_Settings_Export_1"
        Me.RadRadioButton_Settings_Export_1.Size = New System.Drawing.Size(165, 18)
        Me.RadRadioButton_Settings_Export_1.TabIndex = 3
        Me.RadRadioButton_Settings_Export_1.Text = "Export Always From Img"
        Me.RadRadioButton_Settings_Export_1.ThemeName = "Breeze"
        '
        'RadRadioButton_Settings_Export_0
        '
        Me.RadRadioButton_Settings_Export_0.BackColor = System.Drawing.Color.Transparent
        Me.RadRadioButton_Settings_Export_0.Location = New System.Drawing.Point(5, 21)
        Me.RadRadioButton_Settings_Export_0.Name = "RadRadioButton_Settings_Export_0"
        Me.RadRadioButton_Settings_Export_0.Size = New System.Drawing.Size(193, 18)
        Me.RadRadioButton_Settings_Export_0.TabIndex = 2
        Me.RadRadioButton_Settings_Export_0.TabStop = True
        Me.RadRadioButton_Settings_Export_0.Text = "Export From Kitserver If File Exist"
        Me.RadRadioButton_Settings_Export_0.ThemeName = "Breeze"
        Me.RadRadioButton_Settings_Export_0.ToggleState = Telerik.WinControls.Enumerations.ToggleState.[On]
        '
        'RadGroupBox7
        '
        Me.RadGroupBox7.AccessibleRole = System.Windows.Forms.AccessibleRole.Grouping
        Me.RadGroupBox7.Controls.Add(Me.RadRadioButton_Settings_Import_1)
        Me.RadGroupBox7.Controls.Add(Me.RadRadioButton_Settings_Import_0)
        Me.RadGroupBox7.FooterImageIndex = -1
        Me.RadGroupBox7.FooterImageKey = ""
        Me.RadGroupBox7.HeaderImageIndex = -1
        Me.RadGroupBox7.HeaderImageKey = ""
        Me.RadGroupBox7.HeaderMargin = New System.Windows.Forms.Padding(0)
        Me.RadGroupBox7.HeaderText = "Import Sound Settings"
        Me.RadGroupBox7.Location = New System.Drawing.Point(220, 91)
        Me.RadGroupBox7.Name = "RadGroupBox7"
        Me.RadGroupBox7.Padding = New System.Windows.Forms.Padding(2, 18, 2, 2)
        Me.RadGroupBox7.Size = New System.Drawing.Size(178, 65)
        Me.RadGroupBox7.TabIndex = 4
        Me.RadGroupBox7.Text = "Import Sound Settings"
        Me.RadGroupBox7.ThemeName = "Breeze"
        '
        'RadRadioButton_Settings_Import_1
        '
        Me.RadRadioButton_Settings_Import_1.Enabled = False
        Me.RadRadioButton_Settings_Import_1.Location = New System.Drawing.Point(5, 42)
        Me.RadRadioButton_Settings_Import_1.Name = "RadRadioButton_Settings_Import_1"
        Me.RadRadioButton_Settings_Import_1.Size = New System.Drawing.Size(165, 18)
        Me.RadRadioButton_Settings_Import_1.TabIndex = 3
        Me.RadRadioButton_Settings_Import_1.Text = "Import To Img"
        Me.RadRadioButton_Settings_Import_1.ThemeName = "Breeze"
        '
        'RadRadioButton_Settings_Import_0
        '
        Me.RadRadioButton_Settings_Import_0.Location = New System.Drawing.Point(5, 21)
        Me.RadRadioButton_Settings_Import_0.Name = "RadRadioButton_Settings_Import_0"
        Me.RadRadioButton_Settings_Import_0.Size = New System.Drawing.Size(126, 18)
        Me.RadRadioButton_Settings_Import_0.TabIndex = 2
        Me.RadRadioButton_Settings_Import_0.TabStop = True
        Me.RadRadioButton_Settings_Import_0.Text = "Import To Kitserver"
        Me.RadRadioButton_Settings_Import_0.ThemeName = "Breeze"
        Me.RadRadioButton_Settings_Import_0.ToggleState = Telerik.WinControls.Enumerations.ToggleState.[On]
        '
        'Frm_Settings
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(637, 552)
        Me.Controls.Add(Me.RadGroupBox6)
        Me.Controls.Add(Me.RadButton_Settings_Cancel)
        Me.Controls.Add(Me.RadButton_Settings_Ok)
        Me.Controls.Add(Me.RadGroupBox5)
        Me.Controls.Add(Me.RadGroupBox1)
        Me.Name = "Frm_Settings"
        Me.RootElement.ApplyShapeToControl = True
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Settings"
        Me.ThemeName = "Breeze"
        CType(Me.RadGroupBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox1.ResumeLayout(False)
        CType(Me.RadGroupBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox3.ResumeLayout(False)
        Me.RadGroupBox3.PerformLayout()
        CType(Me.PictureBox_Settings_Info_KF_img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton_Settings_Close_KF_img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTextBox_KF_img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton_Settings_KS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGroupBox2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox2.ResumeLayout(False)
        Me.RadGroupBox2.PerformLayout()
        CType(Me.RadButton_Settings_Close__GF_img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox_Settings_Info_GF_img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTextBox_GF_img, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton_Settings_GS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGroupBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox4.ResumeLayout(False)
        Me.RadGroupBox4.PerformLayout()
        CType(Me.PictureBox_Settings_Info_GF_Commimg, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton_Settings_Close_CommentaryFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTextBox_GF_ComFile, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton_Settings_Commentary, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGroupBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox5.ResumeLayout(False)
        Me.RadGroupBox5.PerformLayout()
        CType(Me.RadButton_Settings_Close_Database, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadTextBox_Database, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton_Settings_Database, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadRadioButton_Settings_Database_dt0f, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadRadioButton_Settings_Database_edit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton_Settings_Ok, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadButton_Settings_Cancel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGroupBox6, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox6.ResumeLayout(False)
        CType(Me.RadGroupBox9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox9.ResumeLayout(False)
        CType(Me.RadRadioButton_Settings_Preview_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadRadioButton_Settings_Preview_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGroupBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox8.ResumeLayout(False)
        CType(Me.RadRadioButton_Settings_Export_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadRadioButton_Settings_Export_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadGroupBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadGroupBox7.ResumeLayout(False)
        CType(Me.RadRadioButton_Settings_Import_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadRadioButton_Settings_Import_0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BreezeTheme1 As Telerik.WinControls.Themes.BreezeTheme
    Friend WithEvents RadGroupBox1 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents RadGroupBox4 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents RadButton_Settings_Commentary As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadGroupBox3 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents RadButton_Settings_KS As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadGroupBox2 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents RadButton_Settings_GS As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadGroupBox5 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents RadButton_Settings_Database As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadRadioButton_Settings_Database_dt0f As Telerik.WinControls.UI.RadRadioButton
    Friend WithEvents RadRadioButton_Settings_Database_edit As Telerik.WinControls.UI.RadRadioButton
    Friend WithEvents RadButton_Settings_Ok As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadButton_Settings_Cancel As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadTextBox_GF_ComFile As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTextBox_KF_img As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTextBox_GF_img As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadTextBox_Database As Telerik.WinControls.UI.RadTextBox
    Friend WithEvents RadButton_Settings_Close_CommentaryFile As Telerik.WinControls.UI.RadButton
    Friend WithEvents PictureBox_Settings_Info_KF_img As System.Windows.Forms.PictureBox
    Friend WithEvents RadButton_Settings_Close_KF_img As Telerik.WinControls.UI.RadButton
    Friend WithEvents PictureBox_Settings_Info_GF_Commimg As System.Windows.Forms.PictureBox
    Friend WithEvents RadButton_Settings_Close__GF_img As Telerik.WinControls.UI.RadButton
    Friend WithEvents PictureBox_Settings_Info_GF_img As System.Windows.Forms.PictureBox
    Friend WithEvents RadButton_Settings_Close_Database As Telerik.WinControls.UI.RadButton
    Friend WithEvents RadGroupBox6 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents RadGroupBox8 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents RadRadioButton_Settings_Export_1 As Telerik.WinControls.UI.RadRadioButton
    Friend WithEvents RadRadioButton_Settings_Export_0 As Telerik.WinControls.UI.RadRadioButton
    Friend WithEvents RadGroupBox7 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents RadRadioButton_Settings_Import_1 As Telerik.WinControls.UI.RadRadioButton
    Friend WithEvents RadRadioButton_Settings_Import_0 As Telerik.WinControls.UI.RadRadioButton
    Friend WithEvents RadGroupBox9 As Telerik.WinControls.UI.RadGroupBox
    Friend WithEvents RadRadioButton_Settings_Preview_1 As Telerik.WinControls.UI.RadRadioButton
    Friend WithEvents RadRadioButton_Settings_Preview_0 As Telerik.WinControls.UI.RadRadioButton
End Class
