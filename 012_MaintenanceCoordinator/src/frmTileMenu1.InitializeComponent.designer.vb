Partial Class frmTileMenu1
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTileMenu1))
        Me.mnuProjects = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuUpgradeAccess = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuUpgrade = New DevExpress.XtraBars.BarSubItem()
        Me.mnuUpgradeHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuCheckUpdates = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuMailSupportRequest = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuAboutMC = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuHowtoVideos = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuBrowseHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.menuHelp = New DevExpress.XtraBars.BarSubItem()
        Me.mnuInstallPatches = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuMobile = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuSafetyMgr = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuProperties = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuGeneralIssues = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuMaintenIssues = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuForms = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuReports = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar3 = New DevExpress.XtraBars.Bar()
        Me.lblLicensedTo = New DevExpress.XtraBars.BarStaticItem()
        Me.lblDBName = New DevExpress.XtraBars.BarStaticItem()
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer()
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog()
        Me.ImageList1 = New System.Windows.Forms.ImageList()
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel()
        Me.tileImages = New System.Windows.Forms.ImageList()
        Me.TileGroup2 = New DevExpress.XtraEditors.TileGroup()
        Me.menuActivate = New DevExpress.XtraBars.BarButtonItem()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.smallImages = New System.Windows.Forms.ImageList()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.mnuProcedures = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuCreateNewDatabases = New DevExpress.XtraBars.BarSubItem()
        Me.mnuNewMainDB = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuNewWOdb = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuNewPOdb = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuNewPersonaldb = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuNewIssuesDB = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuNewSafetyDB = New DevExpress.XtraBars.BarButtonItem()
        Me.menuDatabases = New DevExpress.XtraBars.BarSubItem()
        Me.mnuDBPaths = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuCompactRepair = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuDatabaseBackup = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuMainSettings = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuUserAccounts = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuAdmin = New DevExpress.XtraBars.BarSubItem()
        Me.mnuImportModule = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuExitProgram = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuActandPurchase = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuEnterKey = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuActivate = New DevExpress.XtraBars.BarButtonItem()
        Me.menuActivation = New DevExpress.XtraBars.BarSubItem()
        Me.mnuOpenDatabaseSetup = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuChangePassword = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuLogin = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuFile = New DevExpress.XtraBars.BarSubItem()
        Me.mnuRefreshCharts = New DevExpress.XtraBars.BarButtonItem()
        Me.Bar2 = New DevExpress.XtraBars.Bar()
        Me.mnuSkins = New DevExpress.XtraBars.BarSubItem()
        Me.BarSubItem1 = New DevExpress.XtraBars.BarSubItem()
        Me.mnuScheduler = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuWorkRequest = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuInventory = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuAssets = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPurchasing = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuVendors = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuPersonal = New DevExpress.XtraBars.BarButtonItem()
        Me.menuProfessional = New DevExpress.XtraBars.BarSubItem()
        Me.mnuEmployees = New DevExpress.XtraBars.BarButtonItem()
        Me.mnuToolDB = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.grpUpComing = New DevExpress.XtraEditors.GroupControl()
        Me.btnPrintWOs = New DevExpress.XtraEditors.SimpleButton()
        Me.grpOpenWOs = New DevExpress.XtraEditors.GroupControl()
        Me.TileControl1 = New DevExpress.XtraEditors.TileControl()
        Me.Alert1 = New DevExpress.XtraBars.Alerter.AlertControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.grpUpComing, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpOpenWOs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnuProjects
        '
        Me.mnuProjects.Caption = "Project Planner"
        Me.mnuProjects.Id = 28
        Me.mnuProjects.ImageIndex = 12
        Me.mnuProjects.Name = "mnuProjects"
        '
        'mnuUpgradeAccess
        '
        Me.mnuUpgradeAccess.Caption = "Upgrade from Access Versions"
        Me.mnuUpgradeAccess.Id = 51
        Me.mnuUpgradeAccess.ImageIndex = 39
        Me.mnuUpgradeAccess.Name = "mnuUpgradeAccess"
        '
        'mnuUpgrade
        '
        Me.mnuUpgrade.Caption = "Upgrade from Access Versions"
        Me.mnuUpgrade.Id = 52
        Me.mnuUpgrade.ImageIndex = 39
        Me.mnuUpgrade.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuUpgradeAccess), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuUpgradeHelp)})
        Me.mnuUpgrade.Name = "mnuUpgrade"
        '
        'mnuUpgradeHelp
        '
        Me.mnuUpgradeHelp.Caption = "View Upgrade Instructions"
        Me.mnuUpgradeHelp.Id = 53
        Me.mnuUpgradeHelp.ImageIndex = 36
        Me.mnuUpgradeHelp.Name = "mnuUpgradeHelp"
        '
        'mnuCheckUpdates
        '
        Me.mnuCheckUpdates.Caption = "Check for Updates (web page)"
        Me.mnuCheckUpdates.Id = 56
        Me.mnuCheckUpdates.ImageIndex = 40
        Me.mnuCheckUpdates.Name = "mnuCheckUpdates"
        '
        'mnuMailSupportRequest
        '
        Me.mnuMailSupportRequest.Caption = "Email a Support Request"
        Me.mnuMailSupportRequest.Id = 41
        Me.mnuMailSupportRequest.ImageIndex = 33
        Me.mnuMailSupportRequest.Name = "mnuMailSupportRequest"
        '
        'mnuAboutMC
        '
        Me.mnuAboutMC.Caption = "&About Maintenance Coordinator"
        Me.mnuAboutMC.Id = 15
        Me.mnuAboutMC.ImageIndex = 38
        Me.mnuAboutMC.Name = "mnuAboutMC"
        '
        'mnuHowtoVideos
        '
        Me.mnuHowtoVideos.Caption = "How to Videos"
        Me.mnuHowtoVideos.Id = 55
        Me.mnuHowtoVideos.ImageIndex = 41
        Me.mnuHowtoVideos.Name = "mnuHowtoVideos"
        '
        'mnuBrowseHelp
        '
        Me.mnuBrowseHelp.Caption = "Browse Help"
        Me.mnuBrowseHelp.Id = 50
        Me.mnuBrowseHelp.ImageIndex = 36
        Me.mnuBrowseHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys))
        Me.mnuBrowseHelp.Name = "mnuBrowseHelp"
        '
        'mnuHelp
        '
        Me.mnuHelp.Caption = "Module Help"
        Me.mnuHelp.Id = 49
        Me.mnuHelp.ImageIndex = 37
        Me.mnuHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.mnuHelp.Name = "mnuHelp"
        '
        'menuHelp
        '
        Me.menuHelp.Caption = "&Help"
        Me.menuHelp.Id = 14
        Me.menuHelp.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuHelp), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuBrowseHelp), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuHowtoVideos), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAboutMC, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuMailSupportRequest, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInstallPatches, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCheckUpdates), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuUpgrade)})
        Me.menuHelp.Name = "menuHelp"
        '
        'mnuInstallPatches
        '
        Me.mnuInstallPatches.Caption = "Check and Install Updates and Patches"
        Me.mnuInstallPatches.Id = 60
        Me.mnuInstallPatches.ImageIndex = 40
        Me.mnuInstallPatches.Name = "mnuInstallPatches"
        '
        'mnuMobile
        '
        Me.mnuMobile.Caption = "Mobile Devices"
        Me.mnuMobile.Id = 33
        Me.mnuMobile.ImageIndex = 18
        Me.mnuMobile.Name = "mnuMobile"
        '
        'mnuSafetyMgr
        '
        Me.mnuSafetyMgr.Caption = "Safety Management"
        Me.mnuSafetyMgr.Id = 32
        Me.mnuSafetyMgr.ImageIndex = 17
        Me.mnuSafetyMgr.Name = "mnuSafetyMgr"
        '
        'mnuProperties
        '
        Me.mnuProperties.Caption = "Properties Database"
        Me.mnuProperties.Id = 34
        Me.mnuProperties.ImageIndex = 27
        Me.mnuProperties.Name = "mnuProperties"
        '
        'mnuGeneralIssues
        '
        Me.mnuGeneralIssues.Caption = "General Issues"
        Me.mnuGeneralIssues.Id = 31
        Me.mnuGeneralIssues.ImageIndex = 15
        Me.mnuGeneralIssues.Name = "mnuGeneralIssues"
        '
        'mnuMaintenIssues
        '
        Me.mnuMaintenIssues.Caption = "Maintenance Issues"
        Me.mnuMaintenIssues.Id = 30
        Me.mnuMaintenIssues.ImageIndex = 14
        Me.mnuMaintenIssues.Name = "mnuMaintenIssues"
        '
        'mnuForms
        '
        Me.mnuForms.Caption = "Forms Designer"
        Me.mnuForms.Id = 29
        Me.mnuForms.ImageIndex = 13
        Me.mnuForms.Name = "mnuForms"
        '
        'mnuReports
        '
        Me.mnuReports.Caption = "Reports and Graphics"
        Me.mnuReports.Id = 27
        Me.mnuReports.ImageIndex = 11
        Me.mnuReports.Name = "mnuReports"
        '
        'Bar3
        '
        Me.Bar3.BarName = "Status bar"
        Me.Bar3.CanDockStyle = DevExpress.XtraBars.BarCanDockStyle.Bottom
        Me.Bar3.DockCol = 0
        Me.Bar3.DockRow = 0
        Me.Bar3.DockStyle = DevExpress.XtraBars.BarDockStyle.Bottom
        Me.Bar3.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.lblLicensedTo), New DevExpress.XtraBars.LinkPersistInfo(Me.lblDBName)})
        Me.Bar3.OptionsBar.AllowQuickCustomization = False
        Me.Bar3.OptionsBar.DrawDragBorder = False
        Me.Bar3.OptionsBar.UseWholeRow = True
        Me.Bar3.Text = "Status bar"
        '
        'lblLicensedTo
        '
        Me.lblLicensedTo.Caption = "Licensed to: Contoso Ltd."
        Me.lblLicensedTo.Id = 10
        Me.lblLicensedTo.Name = "lblLicensedTo"
        Me.lblLicensedTo.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblDBName
        '
        Me.lblDBName.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lblDBName.Caption = " "
        Me.lblDBName.Id = 58
        Me.lblDBName.Name = "lblDBName"
        Me.lblDBName.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 60000
        '
        'OpenDialog
        '
        Me.OpenDialog.FileName = "OpenFileDialog1"
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "realvista_accounting_labor_helmet_48h.png")
        Me.ImageList1.Images.SetKeyName(1, "MC_Wrench_48h.png")
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Office 2010 Blue"
        '
        'tileImages
        '
        Me.tileImages.ImageStream = CType(resources.GetObject("tileImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.tileImages.TransparentColor = System.Drawing.Color.Transparent
        Me.tileImages.Images.SetKeyName(0, "Close64h.png")
        Me.tileImages.Images.SetKeyName(1, "WorkScheduler_64h.png")
        Me.tileImages.Images.SetKeyName(2, "WorkOrder64h.png")
        Me.tileImages.Images.SetKeyName(3, "inventory_64h.png")
        Me.tileImages.Images.SetKeyName(4, "Equip2_64h.png")
        Me.tileImages.Images.SetKeyName(5, "PurchaseReceive64h.png")
        Me.tileImages.Images.SetKeyName(6, "sigma_accounting_customers_64h.png")
        Me.tileImages.Images.SetKeyName(7, "realvista_communications_contacts_list_64h.png")
        Me.tileImages.Images.SetKeyName(8, "sigma_general_group_64h.png")
        Me.tileImages.Images.SetKeyName(9, "Tools 64h.png")
        Me.tileImages.Images.SetKeyName(10, "brilliant_educationicons_blackboard_64h.png")
        Me.tileImages.Images.SetKeyName(11, "ReportsGraphics64h.png")
        Me.tileImages.Images.SetKeyName(12, "sigma_projectmanagment_gantt_chart_64h.png")
        Me.tileImages.Images.SetKeyName(13, "Forms Designer64h.png")
        Me.tileImages.Images.SetKeyName(14, "Issues_Maintenance_64h.png")
        Me.tileImages.Images.SetKeyName(15, "Issues_General_64h.png")
        Me.tileImages.Images.SetKeyName(16, "sigma_projectmanagment_external_organizations_64h.png")
        Me.tileImages.Images.SetKeyName(17, "Safety2_64h.png")
        Me.tileImages.Images.SetKeyName(18, "Server synchronization64h.png")
        Me.tileImages.Images.SetKeyName(19, "form_green 64h.png")
        Me.tileImages.Images.SetKeyName(20, "sigma_business_market_64h.png")
        Me.tileImages.Images.SetKeyName(21, "Inventory64h.png")
        '
        'TileGroup2
        '
        Me.TileGroup2.Name = "TileGroup2"
        Me.TileGroup2.Text = Nothing
        '
        'menuActivate
        '
        Me.menuActivate.ActAsDropDown = True
        Me.menuActivate.Caption = "Software Activation"
        Me.menuActivate.Id = 36
        Me.menuActivate.ImageIndex = 31
        Me.menuActivate.Name = "menuActivate"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "&Help"
        Me.BarButtonItem1.Id = 13
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'smallImages
        '
        Me.smallImages.ImageStream = CType(resources.GetObject("smallImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.smallImages.TransparentColor = System.Drawing.Color.Transparent
        Me.smallImages.Images.SetKeyName(0, "Cancel1_16.png")
        Me.smallImages.Images.SetKeyName(1, "realvista_projectmanagment_schedule_16.png")
        Me.smallImages.Images.SetKeyName(2, "wrench.png")
        Me.smallImages.Images.SetKeyName(3, "Bearing_Bottle_16.png")
        Me.smallImages.Images.SetKeyName(4, "brilliant_transportation_dumper_16.png")
        Me.smallImages.Images.SetKeyName(5, "shoppingcart_full.png")
        Me.smallImages.Images.SetKeyName(6, "businessman2.png")
        Me.smallImages.Images.SetKeyName(7, "briefcase.png")
        Me.smallImages.Images.SetKeyName(8, "users1.png")
        Me.smallImages.Images.SetKeyName(9, "beta_accounting_machine_16.png")
        Me.smallImages.Images.SetKeyName(10, "blackboard.png")
        Me.smallImages.Images.SetKeyName(11, "Report16.png")
        Me.smallImages.Images.SetKeyName(12, "sigma_projectmanagment_gantt_chart_16.png")
        Me.smallImages.Images.SetKeyName(13, "form_green.png")
        Me.smallImages.Images.SetKeyName(14, "sigma_projectmanagment_risks_16.png")
        Me.smallImages.Images.SetKeyName(15, "realvista_communications_warnings_16.png")
        Me.smallImages.Images.SetKeyName(16, "modern_general_clock_16.png")
        Me.smallImages.Images.SetKeyName(17, "medical_bag.png")
        Me.smallImages.Images.SetKeyName(18, "pda.png")
        Me.smallImages.Images.SetKeyName(19, "truck_red.png")
        Me.smallImages.Images.SetKeyName(20, "factory.png")
        Me.smallImages.Images.SetKeyName(21, "CompleteOK2_16.png")
        Me.smallImages.Images.SetKeyName(22, "FolderOpened16.png")
        Me.smallImages.Images.SetKeyName(23, "Properties16.png")
        Me.smallImages.Images.SetKeyName(24, "Rename16.png")
        Me.smallImages.Images.SetKeyName(25, "Users16.png")
        Me.smallImages.Images.SetKeyName(26, "Connect database16h.png")
        Me.smallImages.Images.SetKeyName(27, "vista_accounting_company_16h.png")
        Me.smallImages.Images.SetKeyName(28, "import1_16h.png")
        Me.smallImages.Images.SetKeyName(29, "Access key 16h.png")
        Me.smallImages.Images.SetKeyName(30, "Open folder 16.png")
        Me.smallImages.Images.SetKeyName(31, "Open lock 16h.png")
        Me.smallImages.Images.SetKeyName(32, "Full basket16h.png")
        Me.smallImages.Images.SetKeyName(33, "mail16h.png")
        Me.smallImages.Images.SetKeyName(34, "Add database16x16.png")
        Me.smallImages.Images.SetKeyName(35, "Database16x16.png")
        Me.smallImages.Images.SetKeyName(36, "_Help_16.png")
        Me.smallImages.Images.SetKeyName(37, "_Help_16h.png")
        Me.smallImages.Images.SetKeyName(38, "about16_h.png")
        Me.smallImages.Images.SetKeyName(39, "AccessUpgrade16.ico")
        Me.smallImages.Images.SetKeyName(40, "Update 16h.png")
        Me.smallImages.Images.SetKeyName(41, "Filmclapper16h.png")
        Me.smallImages.Images.SetKeyName(42, "piechart_16h.png")
        Me.smallImages.Images.SetKeyName(43, "Print16.png")
        Me.smallImages.Images.SetKeyName(44, "Copy Database16x16h.png")
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 24)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 586)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(1259, 24)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 586)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 610)
        Me.barDockControlBottom.Size = New System.Drawing.Size(1259, 27)
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(1259, 24)
        '
        'mnuProcedures
        '
        Me.mnuProcedures.Caption = "Procedure and Solutions"
        Me.mnuProcedures.Id = 26
        Me.mnuProcedures.ImageIndex = 10
        Me.mnuProcedures.Name = "mnuProcedures"
        '
        'mnuCreateNewDatabases
        '
        Me.mnuCreateNewDatabases.Caption = "Create New Databases"
        Me.mnuCreateNewDatabases.Id = 43
        Me.mnuCreateNewDatabases.ImageIndex = 34
        Me.mnuCreateNewDatabases.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuNewMainDB), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuNewWOdb), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuNewPOdb), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuNewPersonaldb), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuNewIssuesDB), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuNewSafetyDB)})
        Me.mnuCreateNewDatabases.Name = "mnuCreateNewDatabases"
        '
        'mnuNewMainDB
        '
        Me.mnuNewMainDB.Caption = "New Main Database"
        Me.mnuNewMainDB.Id = 44
        Me.mnuNewMainDB.Name = "mnuNewMainDB"
        '
        'mnuNewWOdb
        '
        Me.mnuNewWOdb.Caption = "New Work Orders Database"
        Me.mnuNewWOdb.Id = 45
        Me.mnuNewWOdb.Name = "mnuNewWOdb"
        '
        'mnuNewPOdb
        '
        Me.mnuNewPOdb.Caption = "New Purchasing Database"
        Me.mnuNewPOdb.Id = 46
        Me.mnuNewPOdb.Name = "mnuNewPOdb"
        '
        'mnuNewPersonaldb
        '
        Me.mnuNewPersonaldb.Caption = "New Personal Database"
        Me.mnuNewPersonaldb.Id = 47
        Me.mnuNewPersonaldb.Name = "mnuNewPersonaldb"
        '
        'mnuNewIssuesDB
        '
        Me.mnuNewIssuesDB.Caption = "New Issues Database"
        Me.mnuNewIssuesDB.Id = 48
        Me.mnuNewIssuesDB.Name = "mnuNewIssuesDB"
        '
        'mnuNewSafetyDB
        '
        Me.mnuNewSafetyDB.Caption = "New Safety Database"
        Me.mnuNewSafetyDB.Id = 54
        Me.mnuNewSafetyDB.Name = "mnuNewSafetyDB"
        '
        'menuDatabases
        '
        Me.menuDatabases.Caption = "Databases"
        Me.menuDatabases.Id = 42
        Me.menuDatabases.ImageIndex = 35
        Me.menuDatabases.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDBPaths), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCreateNewDatabases), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuCompactRepair), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuDatabaseBackup)})
        Me.menuDatabases.Name = "menuDatabases"
        '
        'mnuDBPaths
        '
        Me.mnuDBPaths.Caption = "Setup Databases Connections"
        Me.mnuDBPaths.Id = 11
        Me.mnuDBPaths.ImageIndex = 26
        Me.mnuDBPaths.Name = "mnuDBPaths"
        '
        'mnuCompactRepair
        '
        Me.mnuCompactRepair.Caption = "Compact and Repair (DB Utility)"
        Me.mnuCompactRepair.Id = 59
        Me.mnuCompactRepair.ImageIndex = 35
        Me.mnuCompactRepair.Name = "mnuCompactRepair"
        '
        'mnuDatabaseBackup
        '
        Me.mnuDatabaseBackup.Caption = "Database Backup"
        Me.mnuDatabaseBackup.Id = 61
        Me.mnuDatabaseBackup.ImageIndex = 44
        Me.mnuDatabaseBackup.Name = "mnuDatabaseBackup"
        '
        'mnuMainSettings
        '
        Me.mnuMainSettings.Caption = "&Main Program Settings"
        Me.mnuMainSettings.Id = 9
        Me.mnuMainSettings.ImageIndex = 23
        Me.mnuMainSettings.Name = "mnuMainSettings"
        '
        'mnuUserAccounts
        '
        Me.mnuUserAccounts.Caption = "&User Accounts"
        Me.mnuUserAccounts.Id = 8
        Me.mnuUserAccounts.ImageIndex = 25
        Me.mnuUserAccounts.Name = "mnuUserAccounts"
        '
        'mnuAdmin
        '
        Me.mnuAdmin.Caption = "&Admin"
        Me.mnuAdmin.Id = 1
        Me.mnuAdmin.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuUserAccounts), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuMainSettings, True), New DevExpress.XtraBars.LinkPersistInfo(Me.menuDatabases, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuImportModule, True)})
        Me.mnuAdmin.Name = "mnuAdmin"
        '
        'mnuImportModule
        '
        Me.mnuImportModule.Caption = "Import - Export Utility"
        Me.mnuImportModule.Id = 35
        Me.mnuImportModule.ImageIndex = 28
        Me.mnuImportModule.Name = "mnuImportModule"
        '
        'mnuExitProgram
        '
        Me.mnuExitProgram.Caption = "&Exit the program"
        Me.mnuExitProgram.Id = 7
        Me.mnuExitProgram.ImageIndex = 0
        Me.mnuExitProgram.Name = "mnuExitProgram"
        '
        'mnuActandPurchase
        '
        Me.mnuActandPurchase.Caption = "Purchase and Check Pricing On-Line"
        Me.mnuActandPurchase.Id = 40
        Me.mnuActandPurchase.ImageIndex = 32
        Me.mnuActandPurchase.Name = "mnuActandPurchase"
        '
        'mnuEnterKey
        '
        Me.mnuEnterKey.Caption = "Enter Software Key"
        Me.mnuEnterKey.Id = 39
        Me.mnuEnterKey.ImageIndex = 29
        Me.mnuEnterKey.Name = "mnuEnterKey"
        '
        'mnuActivate
        '
        Me.mnuActivate.Caption = "Install License Activation File"
        Me.mnuActivate.Id = 38
        Me.mnuActivate.ImageIndex = 30
        Me.mnuActivate.Name = "mnuActivate"
        '
        'menuActivation
        '
        Me.menuActivation.Caption = "Software Activation"
        Me.menuActivation.Id = 37
        Me.menuActivation.ImageIndex = 31
        Me.menuActivation.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuActivate), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuEnterKey), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuActandPurchase)})
        Me.menuActivation.Name = "menuActivation"
        '
        'mnuOpenDatabaseSetup
        '
        Me.mnuOpenDatabaseSetup.Caption = "&Open a database setup"
        Me.mnuOpenDatabaseSetup.Id = 6
        Me.mnuOpenDatabaseSetup.ImageIndex = 22
        Me.mnuOpenDatabaseSetup.Name = "mnuOpenDatabaseSetup"
        '
        'mnuChangePassword
        '
        Me.mnuChangePassword.Caption = "&Change your password"
        Me.mnuChangePassword.Id = 5
        Me.mnuChangePassword.ImageIndex = 24
        Me.mnuChangePassword.Name = "mnuChangePassword"
        '
        'mnuLogin
        '
        Me.mnuLogin.Caption = "&Login as new user (Restart)"
        Me.mnuLogin.Id = 4
        Me.mnuLogin.ImageIndex = 21
        Me.mnuLogin.Name = "mnuLogin"
        '
        'mnuFile
        '
        Me.mnuFile.Caption = "&File"
        Me.mnuFile.Id = 0
        Me.mnuFile.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuLogin), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuRefreshCharts, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuChangePassword, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuOpenDatabaseSetup, True), New DevExpress.XtraBars.LinkPersistInfo(Me.menuActivation, True), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuExitProgram, True)})
        Me.mnuFile.Name = "mnuFile"
        '
        'mnuRefreshCharts
        '
        Me.mnuRefreshCharts.Caption = "Refresh Charts"
        Me.mnuRefreshCharts.Id = 57
        Me.mnuRefreshCharts.ImageIndex = 42
        Me.mnuRefreshCharts.Name = "mnuRefreshCharts"
        '
        'Bar2
        '
        Me.Bar2.BarName = "Main menu"
        Me.Bar2.DockCol = 0
        Me.Bar2.DockRow = 0
        Me.Bar2.DockStyle = DevExpress.XtraBars.BarDockStyle.Top
        Me.Bar2.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuFile), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAdmin), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSkins), New DevExpress.XtraBars.LinkPersistInfo(Me.BarSubItem1), New DevExpress.XtraBars.LinkPersistInfo(Me.menuHelp)})
        Me.Bar2.OptionsBar.MultiLine = True
        Me.Bar2.OptionsBar.UseWholeRow = True
        Me.Bar2.Text = "Main menu"
        '
        'mnuSkins
        '
        Me.mnuSkins.Caption = "&Look and Feel"
        Me.mnuSkins.Id = 3
        Me.mnuSkins.Name = "mnuSkins"
        '
        'BarSubItem1
        '
        Me.BarSubItem1.Caption = "&Modules"
        Me.BarSubItem1.Id = 12
        Me.BarSubItem1.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuScheduler), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuWorkRequest), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuInventory), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAssets), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPurchasing), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuVendors), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuPersonal), New DevExpress.XtraBars.LinkPersistInfo(Me.menuProfessional)})
        Me.BarSubItem1.Name = "BarSubItem1"
        '
        'mnuScheduler
        '
        Me.mnuScheduler.Caption = "Maintenance Scheduler"
        Me.mnuScheduler.Id = 16
        Me.mnuScheduler.ImageIndex = 1
        Me.mnuScheduler.Name = "mnuScheduler"
        '
        'mnuWorkRequest
        '
        Me.mnuWorkRequest.Caption = "Work Requests"
        Me.mnuWorkRequest.Id = 17
        Me.mnuWorkRequest.ImageIndex = 2
        Me.mnuWorkRequest.Name = "mnuWorkRequest"
        '
        'mnuInventory
        '
        Me.mnuInventory.Caption = "Inventory"
        Me.mnuInventory.Id = 18
        Me.mnuInventory.ImageIndex = 3
        Me.mnuInventory.Name = "mnuInventory"
        '
        'mnuAssets
        '
        Me.mnuAssets.Caption = "Assets"
        Me.mnuAssets.Id = 19
        Me.mnuAssets.ImageIndex = 4
        Me.mnuAssets.Name = "mnuAssets"
        '
        'mnuPurchasing
        '
        Me.mnuPurchasing.Caption = "Purchasing and Receiving"
        Me.mnuPurchasing.Id = 20
        Me.mnuPurchasing.ImageIndex = 5
        Me.mnuPurchasing.Name = "mnuPurchasing"
        '
        'mnuVendors
        '
        Me.mnuVendors.Caption = "Contacts and Vendors"
        Me.mnuVendors.Id = 21
        Me.mnuVendors.ImageIndex = 6
        Me.mnuVendors.Name = "mnuVendors"
        '
        'mnuPersonal
        '
        Me.mnuPersonal.Caption = "Personal Manager"
        Me.mnuPersonal.Id = 22
        Me.mnuPersonal.ImageIndex = 7
        Me.mnuPersonal.Name = "mnuPersonal"
        '
        'menuProfessional
        '
        Me.menuProfessional.Caption = "Professional and Add-Ons"
        Me.menuProfessional.Id = 23
        Me.menuProfessional.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.mnuEmployees), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuToolDB), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuProcedures), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuReports), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuProjects), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuForms), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuMaintenIssues), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuGeneralIssues), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuProperties), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuSafetyMgr), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuMobile)})
        Me.menuProfessional.Name = "menuProfessional"
        '
        'mnuEmployees
        '
        Me.mnuEmployees.Caption = "Human Resources"
        Me.mnuEmployees.Id = 24
        Me.mnuEmployees.ImageIndex = 8
        Me.mnuEmployees.Name = "mnuEmployees"
        '
        'mnuToolDB
        '
        Me.mnuToolDB.Caption = "Tools Database"
        Me.mnuToolDB.Id = 25
        Me.mnuToolDB.ImageIndex = 9
        Me.mnuToolDB.Name = "mnuToolDB"
        '
        'BarManager1
        '
        Me.BarManager1.AllowCustomization = False
        Me.BarManager1.Bars.AddRange(New DevExpress.XtraBars.Bar() {Me.Bar2, Me.Bar3})
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockManager = Me.DockManager1
        Me.BarManager1.Form = Me
        Me.BarManager1.Images = Me.smallImages
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.mnuFile, Me.mnuAdmin, Me.mnuSkins, Me.mnuLogin, Me.mnuChangePassword, Me.mnuOpenDatabaseSetup, Me.mnuExitProgram, Me.mnuUserAccounts, Me.mnuMainSettings, Me.lblLicensedTo, Me.mnuDBPaths, Me.BarSubItem1, Me.BarButtonItem1, Me.menuHelp, Me.mnuAboutMC, Me.mnuScheduler, Me.mnuWorkRequest, Me.mnuInventory, Me.mnuAssets, Me.mnuPurchasing, Me.mnuVendors, Me.mnuPersonal, Me.menuProfessional, Me.mnuEmployees, Me.mnuToolDB, Me.mnuProcedures, Me.mnuReports, Me.mnuProjects, Me.mnuForms, Me.mnuMaintenIssues, Me.mnuGeneralIssues, Me.mnuSafetyMgr, Me.mnuMobile, Me.mnuProperties, Me.mnuImportModule, Me.menuActivate, Me.menuActivation, Me.mnuActivate, Me.mnuEnterKey, Me.mnuActandPurchase, Me.mnuMailSupportRequest, Me.menuDatabases, Me.mnuCreateNewDatabases, Me.mnuNewMainDB, Me.mnuNewWOdb, Me.mnuNewPOdb, Me.mnuNewPersonaldb, Me.mnuNewIssuesDB, Me.mnuHelp, Me.mnuBrowseHelp, Me.mnuUpgradeAccess, Me.mnuUpgrade, Me.mnuUpgradeHelp, Me.mnuNewSafetyDB, Me.mnuHowtoVideos, Me.mnuCheckUpdates, Me.mnuRefreshCharts, Me.lblDBName, Me.mnuCompactRepair, Me.mnuInstallPatches, Me.mnuDatabaseBackup})
        Me.BarManager1.MainMenu = Me.Bar2
        Me.BarManager1.MaxItemId = 62
        Me.BarManager1.StatusBar = Me.Bar3
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.MenuManager = Me.BarManager1
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel1})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl", "DevExpress.XtraBars.Navigation.OfficeNavigationBar", "DevExpress.XtraBars.Navigation.TileNavPane"})
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.DockPanel1.ID = New System.Guid("abb1c2e3-02e8-4344-9b3e-74834dc75d0f")
        Me.DockPanel1.Location = New System.Drawing.Point(0, 24)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.AllowFloating = False
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(220, 200)
        Me.DockPanel1.Size = New System.Drawing.Size(220, 586)
        Me.DockPanel1.Text = "Work Orders"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.grpUpComing)
        Me.DockPanel1_Container.Controls.Add(Me.btnPrintWOs)
        Me.DockPanel1_Container.Controls.Add(Me.grpOpenWOs)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 25)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(212, 557)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'grpUpComing
        '
        Me.grpUpComing.Location = New System.Drawing.Point(0, 225)
        Me.grpUpComing.Name = "grpUpComing"
        Me.grpUpComing.Size = New System.Drawing.Size(210, 307)
        Me.grpUpComing.TabIndex = 3
        Me.grpUpComing.Text = "Upcoming Work Orders"
        '
        'btnPrintWOs
        '
        Me.btnPrintWOs.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.btnPrintWOs.ImageIndex = 43
        Me.btnPrintWOs.ImageList = Me.smallImages
        Me.btnPrintWOs.Location = New System.Drawing.Point(0, 538)
        Me.btnPrintWOs.Name = "btnPrintWOs"
        Me.btnPrintWOs.Size = New System.Drawing.Size(212, 19)
        Me.btnPrintWOs.TabIndex = 2
        Me.btnPrintWOs.Text = "Print Today's Work Orders"
        '
        'grpOpenWOs
        '
        Me.grpOpenWOs.Location = New System.Drawing.Point(0, 3)
        Me.grpOpenWOs.Name = "grpOpenWOs"
        Me.grpOpenWOs.Size = New System.Drawing.Size(210, 216)
        Me.grpOpenWOs.TabIndex = 0
        Me.grpOpenWOs.Text = "Open Work Orders"
        '
        'TileControl1
        '
        Me.TileControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileControl1.DragSize = New System.Drawing.Size(0, 0)
        Me.TileControl1.Groups.Add(Me.TileGroup2)
        Me.TileControl1.Images = Me.tileImages
        Me.TileControl1.Location = New System.Drawing.Point(220, 63)
        Me.TileControl1.Name = "TileControl1"
        Me.TileControl1.Padding = New System.Windows.Forms.Padding(18, 8, 18, 8)
        Me.TileControl1.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollBar
        Me.TileControl1.Size = New System.Drawing.Size(1039, 547)
        Me.TileControl1.TabIndex = 10
        Me.TileControl1.Text = "TileControl1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.ImageIndex = 0
        Me.Label1.ImageList = Me.ImageList1
        Me.Label1.Location = New System.Drawing.Point(12, 3)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(413, 33)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "       Maintenance Coordinator"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(449, 19)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(265, 13)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "BY CONTOSO LTD."
        '
        'PanelControl1
        '
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Controls.Add(Me.Label1)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl1.Location = New System.Drawing.Point(220, 24)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(1039, 39)
        Me.PanelControl1.TabIndex = 11
        '
        'frmTileMenu1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1259, 637)
        Me.Controls.Add(Me.TileControl1)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTileMenu1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Maintenance Coordinator ACC"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.grpUpComing, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpOpenWOs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
