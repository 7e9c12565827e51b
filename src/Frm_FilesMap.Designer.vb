<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_FilesMap
    Inherits Telerik.WinControls.UI.RadForm

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador De Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador De Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador De Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ListViewDetailColumn1 As Telerik.WinControls.UI.ListViewDetailColumn = New Telerik.WinControls.UI.ListViewDetailColumn("Column 0", "Language")
        Dim ListViewDetailColumn2 As Telerik.WinControls.UI.ListViewDetailColumn = New Telerik.WinControls.UI.ListViewDetailColumn("Column 1", "Players File")
        Dim ListViewDetailColumn3 As Telerik.WinControls.UI.ListViewDetailColumn = New Telerik.WinControls.UI.ListViewDetailColumn("Column 2", "Teams File")
        Dim ListViewDetailColumn4 As Telerik.WinControls.UI.ListViewDetailColumn = New Telerik.WinControls.UI.ListViewDetailColumn("Column 3", "Img")
        Dim ListViewDetailColumn5 As Telerik.WinControls.UI.ListViewDetailColumn = New Telerik.WinControls.UI.ListViewDetailColumn("Column 4", "Players File")
        Dim ListViewDetailColumn6 As Telerik.WinControls.UI.ListViewDetailColumn = New Telerik.WinControls.UI.ListViewDetailColumn("Column 5", "Teams File")
        Dim ListViewDetailColumn7 As Telerik.WinControls.UI.ListViewDetailColumn = New Telerik.WinControls.UI.ListViewDetailColumn("Column 6", "Img")
        Dim ListViewDataItem1 As Telerik.WinControls.UI.ListViewDataItem = New Telerik.WinControls.UI.ListViewDataItem("Brazilian (dt00_b.img)", New String() {"Brazilian (dt00_b.img)", "Unnamed_01.bin", "Unnamed_11.bin", "dt03", "Unnamed_3003", "Unnamed_3023", "dt0f"})
        Dim ListViewDataItem10 As Telerik.WinControls.UI.ListViewDataItem = New Telerik.WinControls.UI.ListViewDataItem("English (dt00_e.img)", New String() {"English (dt00_e.img)", "Unnamed_02.bin", "Unnamed_12.bin", "dt03", "Unnamed_3004", "Unnamed_3024", "dt0f"})
        Dim ListViewDataItem11 As Telerik.WinControls.UI.ListViewDataItem = New Telerik.WinControls.UI.ListViewDataItem("French (dt00_f.img)", New String() {"French (dt00_f.img)", "Unnamed_03.bin", "Unnamed_13.bin", "dt03", "Unnamed_3005", "Unnamed_3025", "dt0f"})
        Dim ListViewDataItem12 As Telerik.WinControls.UI.ListViewDataItem = New Telerik.WinControls.UI.ListViewDataItem("German (dt00_g.img)", New String() {"German (dt00_g.img)", "Unnamed_04.bin", "Unnamed_14.bin", "dt03", "Unnamed_3006", "Unnamed_3026", "dt0f"})
        Dim ListViewDataItem13 As Telerik.WinControls.UI.ListViewDataItem = New Telerik.WinControls.UI.ListViewDataItem("Greek (dt00_h.img)", New String() {"Greek (dt00_h.img)", "Unnamed_05.bin", "Unnamed_15.bin", "dt03", "Unnamed_3007", "Unnamed_3027", "dt0f"})
        Dim ListViewDataItem14 As Telerik.WinControls.UI.ListViewDataItem = New Telerik.WinControls.UI.ListViewDataItem("Italian (dt00_i.img)", New String() {"Italian (dt00_i.img)", "Unnamed_06.bin", "Unnamed_16.bin", "dt03", "Unnamed_3008", "Unnamed_3028", "dt0f"})
        Dim ListViewDataItem15 As Telerik.WinControls.UI.ListViewDataItem = New Telerik.WinControls.UI.ListViewDataItem("Japanese (dt00_j.img)", New String() {"Japanese (dt00_j.img)", "Unnamed_07.bin", "Unnamed_17.bin", "dt03", "Unnamed_3009", "Unnamed_3029", "dt0f"})
        Dim ListViewDataItem16 As Telerik.WinControls.UI.ListViewDataItem = New Telerik.WinControls.UI.ListViewDataItem("Mexican (dt00_m.img)", New String() {"Mexican (dt00_m.img)", "Unnamed_08.bin", "Unnamed_18.bin", "dt03", "Unnamed_3010", "Unnamed_3030", "dt0f"})
        Dim ListViewDataItem17 As Telerik.WinControls.UI.ListViewDataItem = New Telerik.WinControls.UI.ListViewDataItem("Portuguese (dt00_q.img)", New String() {"Portuguese (dt00_q.img)", "Unnamed_09.bin", "Unnamed_19.bin", "dt03", "Unnamed_3011", "Unnamed_3031", "dt0f"})
        Dim ListViewDataItem2 As Telerik.WinControls.UI.ListViewDataItem = New Telerik.WinControls.UI.ListViewDataItem("Spanish (dt00_s.img)", New String() {"Spanish (dt00_s.img)", "Unnamed_10.bin", "Unnamed_20.bin", "dt03", "Unnamed_3012", "Unnamed_3032", "dt0f"})
        Dim ListViewDetailColumn8 As Telerik.WinControls.UI.ListViewDetailColumn = New Telerik.WinControls.UI.ListViewDetailColumn("Column 0", "Language")
        Dim ListViewDetailColumn9 As Telerik.WinControls.UI.ListViewDetailColumn = New Telerik.WinControls.UI.ListViewDetailColumn("Column 1", "File")
        Dim ListViewDetailColumn10 As Telerik.WinControls.UI.ListViewDetailColumn = New Telerik.WinControls.UI.ListViewDetailColumn("Column 2", "Img")
        Dim ListViewDetailColumn11 As Telerik.WinControls.UI.ListViewDetailColumn = New Telerik.WinControls.UI.ListViewDetailColumn("Column 3", "File")
        Dim ListViewDetailColumn12 As Telerik.WinControls.UI.ListViewDetailColumn = New Telerik.WinControls.UI.ListViewDetailColumn("Column 4", "Img")
        Dim ListViewDataItem3 As Telerik.WinControls.UI.ListViewDataItem = New Telerik.WinControls.UI.ListViewDataItem("Brazilian", New String() {"Brazilian", "Unnamed_21", "dt03", "Unnamed_3033", "dt0f"})
        Dim ListViewDataItem4 As Telerik.WinControls.UI.ListViewDataItem = New Telerik.WinControls.UI.ListViewDataItem("English", New String() {"English", "Unnamed_22", "dt03", "Unnamed_3034", "dt0f"})
        Dim ListViewDataItem5 As Telerik.WinControls.UI.ListViewDataItem = New Telerik.WinControls.UI.ListViewDataItem("French", New String() {"French", "Unnamed_23", "dt03", "Unnamed_3035", "dt0f"})
        Dim ListViewDataItem6 As Telerik.WinControls.UI.ListViewDataItem = New Telerik.WinControls.UI.ListViewDataItem("Italian", New String() {"Italian", "Unnamed_24", "dt03", "Unnamed_3036", "dt0f"})
        Dim ListViewDataItem7 As Telerik.WinControls.UI.ListViewDataItem = New Telerik.WinControls.UI.ListViewDataItem("Mexican", New String() {"Mexican", "Unnamed_25", "dt03", "Unnamed_3037", "dt0f"})
        Dim ListViewDataItem8 As Telerik.WinControls.UI.ListViewDataItem = New Telerik.WinControls.UI.ListViewDataItem("Portuguese", New String() {"Portugese", "Unnamed_26", "dt03", "Unnamed_3038", "dt0f"})
        Dim ListViewDataItem9 As Telerik.WinControls.UI.ListViewDataItem = New Telerik.WinControls.UI.ListViewDataItem("Spanish", New String() {"Spanish", "Unnamed_27", "dt03", "Unnamed_3039", "dt0f"})
        Dim ListViewDetailColumn13 As Telerik.WinControls.UI.ListViewDetailColumn = New Telerik.WinControls.UI.ListViewDetailColumn("Column 0", "Language")
        Dim ListViewDetailColumn14 As Telerik.WinControls.UI.ListViewDetailColumn = New Telerik.WinControls.UI.ListViewDetailColumn("Column 1", "File")
        Dim ListViewDetailColumn15 As Telerik.WinControls.UI.ListViewDetailColumn = New Telerik.WinControls.UI.ListViewDetailColumn("Column 2", "Img")
        Dim ListViewDetailColumn16 As Telerik.WinControls.UI.ListViewDetailColumn = New Telerik.WinControls.UI.ListViewDetailColumn("Column 3", "File")
        Dim ListViewDetailColumn17 As Telerik.WinControls.UI.ListViewDetailColumn = New Telerik.WinControls.UI.ListViewDetailColumn("Column 4", "Img")
        Dim ListViewDataItem18 As Telerik.WinControls.UI.ListViewDataItem = New Telerik.WinControls.UI.ListViewDataItem("Chants", New String() {"Chants", "Unnamed_28", "dt03", "Unnamed_3040", "dt0f"})
        Me.RadPageView1 = New Telerik.WinControls.UI.RadPageView()
        Me.RadPageViewPage1 = New Telerik.WinControls.UI.RadPageViewPage()
        Me.RadListView1 = New Telerik.WinControls.UI.RadListView()
        Me.RadPageViewPage2 = New Telerik.WinControls.UI.RadPageViewPage()
        Me.RadListView2 = New Telerik.WinControls.UI.RadListView()
        Me.RadPageViewPage3 = New Telerik.WinControls.UI.RadPageViewPage()
        Me.RadListView3 = New Telerik.WinControls.UI.RadListView()
        CType(Me.RadPageView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPageView1.SuspendLayout()
        Me.RadPageViewPage1.SuspendLayout()
        CType(Me.RadListView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPageViewPage2.SuspendLayout()
        CType(Me.RadListView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadPageViewPage3.SuspendLayout()
        CType(Me.RadListView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RadPageView1
        '
        Me.RadPageView1.Controls.Add(Me.RadPageViewPage1)
        Me.RadPageView1.Controls.Add(Me.RadPageViewPage2)
        Me.RadPageView1.Controls.Add(Me.RadPageViewPage3)
        Me.RadPageView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadPageView1.Location = New System.Drawing.Point(0, 0)
        Me.RadPageView1.Name = "RadPageView1"
        Me.RadPageView1.SelectedPage = Me.RadPageViewPage1
        Me.RadPageView1.Size = New System.Drawing.Size(676, 288)
        Me.RadPageView1.TabIndex = 4
        Me.RadPageView1.ThemeName = "Breeze"
        CType(Me.RadPageView1.GetChildAt(0), Telerik.WinControls.UI.RadPageViewStripElement).StripButtons = CType(-1, Telerik.WinControls.UI.StripViewButtons)
        '
        'RadPageViewPage1
        '
        Me.RadPageViewPage1.Controls.Add(Me.RadListView1)
        Me.RadPageViewPage1.Location = New System.Drawing.Point(8, 33)
        Me.RadPageViewPage1.Name = "RadPageViewPage1"
        Me.RadPageViewPage1.Size = New System.Drawing.Size(660, 247)
        Me.RadPageViewPage1.Text = "Game Commentary"
        '
        'RadListView1
        '
        Me.RadListView1.AllowColumnReorder = False
        Me.RadListView1.AllowEdit = False
        Me.RadListView1.AllowRemove = False
        ListViewDetailColumn1.HeaderText = "Language"
        ListViewDetailColumn1.Width = 150.0!
        ListViewDetailColumn2.HeaderText = "Players File"
        ListViewDetailColumn2.Width = 100.0!
        ListViewDetailColumn3.HeaderText = "Teams File"
        ListViewDetailColumn3.Width = 100.0!
        ListViewDetailColumn4.HeaderText = "Img"
        ListViewDetailColumn4.Width = 50.0!
        ListViewDetailColumn5.HeaderText = "Players File"
        ListViewDetailColumn5.Width = 100.0!
        ListViewDetailColumn6.HeaderText = "Teams File"
        ListViewDetailColumn6.Width = 100.0!
        ListViewDetailColumn7.HeaderText = "Img"
        ListViewDetailColumn7.Width = 50.0!
        Me.RadListView1.Columns.AddRange(New Telerik.WinControls.UI.ListViewDetailColumn() {ListViewDetailColumn1, ListViewDetailColumn2, ListViewDetailColumn3, ListViewDetailColumn4, ListViewDetailColumn5, ListViewDetailColumn6, ListViewDetailColumn7})
        Me.RadListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadListView1.GroupItemSize = New System.Drawing.Size(200, 20)
        ListViewDataItem1.Text = "Brazilian (dt00_b.img)"
        ListViewDataItem10.Text = "English (dt00_e.img)"
        ListViewDataItem11.Text = "French (dt00_f.img)"
        ListViewDataItem12.Text = "German (dt00_g.img)"
        ListViewDataItem13.Text = "Greek (dt00_h.img)"
        ListViewDataItem14.Text = "Italian (dt00_i.img)"
        ListViewDataItem15.Text = "Japanese (dt00_j.img)"
        ListViewDataItem16.Text = "Mexican (dt00_m.img)"
        ListViewDataItem17.Text = "Portuguese (dt00_q.img)"
        ListViewDataItem2.Text = "Spanish (dt00_s.img)"
        Me.RadListView1.Items.AddRange(New Telerik.WinControls.UI.ListViewDataItem() {ListViewDataItem1, ListViewDataItem10, ListViewDataItem11, ListViewDataItem12, ListViewDataItem13, ListViewDataItem14, ListViewDataItem15, ListViewDataItem16, ListViewDataItem17, ListViewDataItem2})
        Me.RadListView1.ItemSize = New System.Drawing.Size(200, 20)
        Me.RadListView1.ItemSpacing = -1
        Me.RadListView1.Location = New System.Drawing.Point(0, 0)
        Me.RadListView1.Name = "RadListView1"
        Me.RadListView1.Size = New System.Drawing.Size(660, 247)
        Me.RadListView1.TabIndex = 0
        Me.RadListView1.ThemeName = "Breeze"
        Me.RadListView1.ViewType = Telerik.WinControls.UI.ListViewType.DetailsView
        '
        'RadPageViewPage2
        '
        Me.RadPageViewPage2.Controls.Add(Me.RadListView2)
        Me.RadPageViewPage2.Location = New System.Drawing.Point(8, 33)
        Me.RadPageViewPage2.Name = "RadPageViewPage2"
        Me.RadPageViewPage2.Size = New System.Drawing.Size(660, 247)
        Me.RadPageViewPage2.Text = "Stadium Announcer"
        '
        'RadListView2
        '
        Me.RadListView2.AllowColumnReorder = False
        Me.RadListView2.AllowEdit = False
        Me.RadListView2.AllowRemove = False
        ListViewDetailColumn8.HeaderText = "Language"
        ListViewDetailColumn8.Width = 150.0!
        ListViewDetailColumn9.HeaderText = "File"
        ListViewDetailColumn9.Width = 100.0!
        ListViewDetailColumn10.HeaderText = "Img"
        ListViewDetailColumn10.Width = 50.0!
        ListViewDetailColumn11.HeaderText = "File"
        ListViewDetailColumn11.Width = 100.0!
        ListViewDetailColumn12.HeaderText = "Img"
        ListViewDetailColumn12.Width = 50.0!
        Me.RadListView2.Columns.AddRange(New Telerik.WinControls.UI.ListViewDetailColumn() {ListViewDetailColumn8, ListViewDetailColumn9, ListViewDetailColumn10, ListViewDetailColumn11, ListViewDetailColumn12})
        Me.RadListView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadListView2.GroupItemSize = New System.Drawing.Size(200, 20)
        ListViewDataItem3.Text = "Brazilian"
        ListViewDataItem4.Text = "English"
        ListViewDataItem5.Text = "French"
        ListViewDataItem6.Text = "Italian"
        ListViewDataItem7.Text = "Mexican"
        ListViewDataItem8.Text = "Portuguese"
        ListViewDataItem9.Text = "Spanish"
        Me.RadListView2.Items.AddRange(New Telerik.WinControls.UI.ListViewDataItem() {ListViewDataItem3, ListViewDataItem4, ListViewDataItem5, ListViewDataItem6, ListViewDataItem7, ListViewDataItem8, ListViewDataItem9})
        Me.RadListView2.ItemSize = New System.Drawing.Size(200, 20)
        Me.RadListView2.ItemSpacing = -1
        Me.RadListView2.Location = New System.Drawing.Point(0, 0)
        Me.RadListView2.Name = "RadListView2"
        Me.RadListView2.Size = New System.Drawing.Size(660, 247)
        Me.RadListView2.TabIndex = 1
        Me.RadListView2.ThemeName = "Breeze"
        Me.RadListView2.ViewType = Telerik.WinControls.UI.ListViewType.DetailsView
        '
        'RadPageViewPage3
        '
        Me.RadPageViewPage3.Controls.Add(Me.RadListView3)
        Me.RadPageViewPage3.Location = New System.Drawing.Point(8, 33)
        Me.RadPageViewPage3.Name = "RadPageViewPage3"
        Me.RadPageViewPage3.Size = New System.Drawing.Size(660, 247)
        Me.RadPageViewPage3.Text = "Chants"
        '
        'RadListView3
        '
        Me.RadListView3.AllowColumnReorder = False
        Me.RadListView3.AllowEdit = False
        Me.RadListView3.AllowRemove = False
        ListViewDetailColumn13.HeaderText = "Language"
        ListViewDetailColumn13.Width = 150.0!
        ListViewDetailColumn14.HeaderText = "File"
        ListViewDetailColumn14.Width = 100.0!
        ListViewDetailColumn15.HeaderText = "Img"
        ListViewDetailColumn15.Width = 50.0!
        ListViewDetailColumn16.HeaderText = "File"
        ListViewDetailColumn16.Width = 100.0!
        ListViewDetailColumn17.HeaderText = "Img"
        ListViewDetailColumn17.Width = 50.0!
        Me.RadListView3.Columns.AddRange(New Telerik.WinControls.UI.ListViewDetailColumn() {ListViewDetailColumn13, ListViewDetailColumn14, ListViewDetailColumn15, ListViewDetailColumn16, ListViewDetailColumn17})
        Me.RadListView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadListView3.GroupItemSize = New System.Drawing.Size(200, 20)
        ListViewDataItem18.Text = "Chants"
        Me.RadListView3.Items.AddRange(New Telerik.WinControls.UI.ListViewDataItem() {ListViewDataItem18})
        Me.RadListView3.ItemSize = New System.Drawing.Size(200, 20)
        Me.RadListView3.ItemSpacing = -1
        Me.RadListView3.Location = New System.Drawing.Point(0, 0)
        Me.RadListView3.Name = "RadListView3"
        Me.RadListView3.Size = New System.Drawing.Size(660, 247)
        Me.RadListView3.TabIndex = 2
        Me.RadListView3.ThemeName = "Breeze"
        Me.RadListView3.ViewType = Telerik.WinControls.UI.ListViewType.DetailsView
        '
        'Frm_FilesMap
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(676, 288)
        Me.Controls.Add(Me.RadPageView1)
        Me.Name = "Frm_FilesMap"
        Me.RootElement.ApplyShapeToControl = True
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Files Map"
        Me.ThemeName = "Breeze"
        CType(Me.RadPageView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPageView1.ResumeLayout(False)
        Me.RadPageViewPage1.ResumeLayout(False)
        CType(Me.RadListView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPageViewPage2.ResumeLayout(False)
        CType(Me.RadListView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadPageViewPage3.ResumeLayout(False)
        CType(Me.RadListView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RadPageView1 As Telerik.WinControls.UI.RadPageView
    Friend WithEvents RadPageViewPage1 As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents RadListView1 As Telerik.WinControls.UI.RadListView
    Friend WithEvents RadPageViewPage2 As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents RadListView2 As Telerik.WinControls.UI.RadListView
    Friend WithEvents RadPageViewPage3 As Telerik.WinControls.UI.RadPageViewPage
    Friend WithEvents RadListView3 As Telerik.WinControls.UI.RadListView
End Class
