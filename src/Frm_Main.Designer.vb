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
