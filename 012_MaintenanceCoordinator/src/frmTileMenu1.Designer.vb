<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTileMenu1
    Inherits DevExpress.XtraEditors.XtraForm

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

    Friend WithEvents mnuProjects As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuUpgradeAccess As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuUpgrade As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuUpgradeHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCheckUpdates As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuMailSupportRequest As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAboutMC As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuHowtoVideos As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuBrowseHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menuHelp As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuMobile As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuSafetyMgr As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuProperties As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuGeneralIssues As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuMaintenIssues As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuForms As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuReports As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents Bar3 As DevExpress.XtraBars.Bar
    Friend WithEvents lblLicensedTo As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents tileImages As System.Windows.Forms.ImageList
    Friend WithEvents TileGroup2 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents menuActivate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents smallImages As System.Windows.Forms.ImageList
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents mnuProcedures As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuCreateNewDatabases As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuNewMainDB As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuNewWOdb As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuNewPOdb As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuNewPersonaldb As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuNewIssuesDB As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuNewSafetyDB As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menuDatabases As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuDBPaths As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuMainSettings As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuUserAccounts As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAdmin As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuImportModule As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuExitProgram As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuActandPurchase As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuEnterKey As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuActivate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menuActivation As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuOpenDatabaseSetup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuChangePassword As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuLogin As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuFile As DevExpress.XtraBars.BarSubItem
    Friend WithEvents Bar2 As DevExpress.XtraBars.Bar
    Friend WithEvents mnuSkins As DevExpress.XtraBars.BarSubItem
    Friend WithEvents BarSubItem1 As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuScheduler As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuWorkRequest As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuInventory As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuAssets As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPurchasing As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuVendors As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuPersonal As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menuProfessional As DevExpress.XtraBars.BarSubItem
    Friend WithEvents mnuEmployees As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuToolDB As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents TileControl1 As DevExpress.XtraEditors.TileControl
    Friend WithEvents Alert1 As DevExpress.XtraBars.Alerter.AlertControl
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
   Friend WithEvents grpOpenWOs As DevExpress.XtraEditors.GroupControl
   Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
   Friend WithEvents Label2 As System.Windows.Forms.Label
   Friend WithEvents Label1 As System.Windows.Forms.Label
   Friend WithEvents mnuRefreshCharts As DevExpress.XtraBars.BarButtonItem
   Friend WithEvents btnPrintWOs As DevExpress.XtraEditors.SimpleButton
   Friend WithEvents grpUpComing As DevExpress.XtraEditors.GroupControl
   Friend WithEvents lblDBName As DevExpress.XtraBars.BarStaticItem
   Friend WithEvents mnuCompactRepair As DevExpress.XtraBars.BarButtonItem
   Friend WithEvents mnuInstallPatches As DevExpress.XtraBars.BarButtonItem
   Friend WithEvents mnuDatabaseBackup As DevExpress.XtraBars.BarButtonItem
End Class
