<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_GC_TM_MAdd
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
        Me.RadScrollablePanel1 = New Telerik.WinControls.UI.RadScrollablePanel()
        Me.RadButton_GC_TM_Apply = New Telerik.WinControls.UI.RadButton()
        Me.GroupBox_GC_TM_TS = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.RadSpinEditor_GC_TM_Increase = New Telerik.WinControls.UI.RadSpinEditor()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RadSpinEditor_GC_TM_Count = New Telerik.WinControls.UI.RadSpinEditor()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadDropDownList_GC_TM_TeamType = New Telerik.WinControls.UI.RadDropDownList()
        Me.RadSpinEditor_GC_TM_TeamId = New Telerik.WinControls.UI.RadSpinEditor()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label53 = New System.Windows.Forms.Label()
        CType(Me.RadScrollablePanel1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.RadScrollablePanel1.PanelContainer.SuspendLayout()
        Me.RadScrollablePanel1.SuspendLayout()
        CType(Me.RadButton_GC_TM_Apply, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox_GC_TM_TS.SuspendLayout()
        CType(Me.RadSpinEditor_GC_TM_Increase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadSpinEditor_GC_TM_Count, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadDropDownList_GC_TM_TeamType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadSpinEditor_GC_TM_TeamId, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.RadScrollablePanel1.PanelContainer.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RadScrollablePanel1.PanelContainer.Location = New System.Drawing.Point(1, 1)
        Me.RadScrollablePanel1.PanelContainer.Name = "PanelContainer"
        Me.RadScrollablePanel1.PanelContainer.Size = New System.Drawing.Size(315, 233)
        Me.RadScrollablePanel1.PanelContainer.TabIndex = 0
        Me.RadScrollablePanel1.RootElement.Padding = New System.Windows.Forms.Padding(1)
        Me.RadScrollablePanel1.Size = New System.Drawing.Size(317, 235)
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
        Me.RadButton_GC_TM_Apply.Location = New System.Drawing.Point(68, 156)
        Me.RadButton_GC_TM_Apply.Name = "RadButton_GC_TM_Apply"
        Me.RadButton_GC_TM_Apply.Size = New System.Drawing.Size(162, 66)
        Me.RadButton_GC_TM_Apply.TabIndex = 11
        Me.RadButton_GC_TM_Apply.Text = "Add Team(s)"
        Me.RadButton_GC_TM_Apply.TextAlignment = System.Drawing.ContentAlignment.MiddleLeft
        Me.RadButton_GC_TM_Apply.ThemeName = "Breeze"
        '
        'GroupBox_GC_TM_TS
        '
        Me.GroupBox_GC_TM_TS.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox_GC_TM_TS.Controls.Add(Me.Label3)
        Me.GroupBox_GC_TM_TS.Controls.Add(Me.RadSpinEditor_GC_TM_Increase)
        Me.GroupBox_GC_TM_TS.Controls.Add(Me.Label2)
        Me.GroupBox_GC_TM_TS.Controls.Add(Me.RadSpinEditor_GC_TM_Count)
        Me.GroupBox_GC_TM_TS.Controls.Add(Me.Label1)
        Me.GroupBox_GC_TM_TS.Controls.Add(Me.RadDropDownList_GC_TM_TeamType)
        Me.GroupBox_GC_TM_TS.Controls.Add(Me.RadSpinEditor_GC_TM_TeamId)
        Me.GroupBox_GC_TM_TS.Controls.Add(Me.Label54)
        Me.GroupBox_GC_TM_TS.Controls.Add(Me.Label53)
        Me.GroupBox_GC_TM_TS.Location = New System.Drawing.Point(5, 5)
        Me.GroupBox_GC_TM_TS.Name = "GroupBox_GC_TM_TS"
        Me.GroupBox_GC_TM_TS.Size = New System.Drawing.Size(299, 131)
        Me.GroupBox_GC_TM_TS.TabIndex = 8
        Me.GroupBox_GC_TM_TS.TabStop = False
        Me.GroupBox_GC_TM_TS.Text = "Team Settings"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(171, 46)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 13)
        Me.Label3.TabIndex = 34
        Me.Label3.Text = "Increase :"
        '
        'RadSpinEditor_GC_TM_Increase
        '
        Me.RadSpinEditor_GC_TM_Increase.Location = New System.Drawing.Point(173, 62)
        Me.RadSpinEditor_GC_TM_Increase.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.RadSpinEditor_GC_TM_Increase.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.RadSpinEditor_GC_TM_Increase.Name = "RadSpinEditor_GC_TM_Increase"
        '
        '
        '
        Me.RadSpinEditor_GC_TM_Increase.RootElement.AutoSizeMode = Telerik.WinControls.RadAutoSizeMode.WrapAroundChildren
        Me.RadSpinEditor_GC_TM_Increase.RootElement.StretchVertically = True
        Me.RadSpinEditor_GC_TM_Increase.ShowBorder = True
        Me.RadSpinEditor_GC_TM_Increase.Size = New System.Drawing.Size(79, 21)
        Me.RadSpinEditor_GC_TM_Increase.TabIndex = 3
        Me.RadSpinEditor_GC_TM_Increase.TabStop = False
        Me.RadSpinEditor_GC_TM_Increase.ThemeName = "Breeze"
        Me.RadSpinEditor_GC_TM_Increase.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(85, 46)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(35, 13)
        Me.Label2.TabIndex = 32
        Me.Label2.Text = "Start :"
        '
        'RadSpinEditor_GC_TM_Count
        '
        Me.RadSpinEditor_GC_TM_Count.Location = New System.Drawing.Point(86, 18)
        Me.RadSpinEditor_GC_TM_Count.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.RadSpinEditor_GC_TM_Count.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.RadSpinEditor_GC_TM_Count.Name = "RadSpinEditor_GC_TM_Count"
        '
        '
        '
        Me.RadSpinEditor_GC_TM_Count.RootElement.AutoSizeMode = Telerik.WinControls.RadAutoSizeMode.WrapAroundChildren
        Me.RadSpinEditor_GC_TM_Count.RootElement.StretchVertically = True
        Me.RadSpinEditor_GC_TM_Count.ShowBorder = True
        Me.RadSpinEditor_GC_TM_Count.Size = New System.Drawing.Size(79, 21)
        Me.RadSpinEditor_GC_TM_Count.TabIndex = 1
        Me.RadSpinEditor_GC_TM_Count.TabStop = False
        Me.RadSpinEditor_GC_TM_Count.ThemeName = "Breeze"
        Me.RadSpinEditor_GC_TM_Count.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(7, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(70, 13)
        Me.Label1.TabIndex = 30
        Me.Label1.Text = "Teams Count"
        '
        'RadDropDownList_GC_TM_TeamType
        '
        Me.RadDropDownList_GC_TM_TeamType.DropDownAnimationEnabled = True
        RadListDataItem1.Text = "National"
        RadListDataItem1.TextWrap = True
        RadListDataItem2.Text = "Club"
        RadListDataItem2.TextWrap = True
        Me.RadDropDownList_GC_TM_TeamType.Items.Add(RadListDataItem1)
        Me.RadDropDownList_GC_TM_TeamType.Items.Add(RadListDataItem2)
        Me.RadDropDownList_GC_TM_TeamType.Location = New System.Drawing.Point(87, 93)
        Me.RadDropDownList_GC_TM_TeamType.MaxDropDownItems = 0
        Me.RadDropDownList_GC_TM_TeamType.Name = "RadDropDownList_GC_TM_TeamType"
        Me.RadDropDownList_GC_TM_TeamType.ShowImageInEditorArea = True
        Me.RadDropDownList_GC_TM_TeamType.Size = New System.Drawing.Size(79, 22)
        Me.RadDropDownList_GC_TM_TeamType.TabIndex = 4
        Me.RadDropDownList_GC_TM_TeamType.ThemeName = "Breeze"
        '
        'RadSpinEditor_GC_TM_TeamId
        '
        Me.RadSpinEditor_GC_TM_TeamId.Location = New System.Drawing.Point(87, 62)
        Me.RadSpinEditor_GC_TM_TeamId.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.RadSpinEditor_GC_TM_TeamId.Name = "RadSpinEditor_GC_TM_TeamId"
        '
        '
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
        Me.Label54.Location = New System.Drawing.Point(7, 64)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(51, 13)
        Me.Label54.TabIndex = 27
        Me.Label54.Text = "Teams Id"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(7, 99)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(66, 13)
        Me.Label53.TabIndex = 26
        Me.Label53.Text = "Teams Type"
        '
        'Frm_GC_TM_MAdd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(317, 235)
        Me.Controls.Add(Me.RadScrollablePanel1)
        Me.Name = "Frm_GC_TM_MAdd"
        Me.RootElement.ApplyShapeToControl = True
        Me.ShowIcon = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Add Multi Teams"
        Me.ThemeName = "Breeze"
        Me.RadScrollablePanel1.PanelContainer.ResumeLayout(False)
        CType(Me.RadScrollablePanel1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.RadScrollablePanel1.ResumeLayout(False)
        Me.RadScrollablePanel1.PerformLayout()
        CType(Me.RadButton_GC_TM_Apply, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox_GC_TM_TS.ResumeLayout(False)
        Me.GroupBox_GC_TM_TS.PerformLayout()
        CType(Me.RadSpinEditor_GC_TM_Increase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadSpinEditor_GC_TM_Count, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadDropDownList_GC_TM_TeamType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadSpinEditor_GC_TM_TeamId, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RadSpinEditor_GC_TM_Increase As Telerik.WinControls.UI.RadSpinEditor
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RadSpinEditor_GC_TM_Count As Telerik.WinControls.UI.RadSpinEditor
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
