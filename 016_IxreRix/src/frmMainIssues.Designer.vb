Partial Class frmMainIssues
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(SplashScreen1), True, True)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainIssues))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem10 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem11 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip12 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem12 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip13 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem13 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip14 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem14 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip15 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem15 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem15 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip16 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem16 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem16 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip17 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem17 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem17 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip18 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem18 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem19 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem19 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem20 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem20 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem21 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem21 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip22 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem22 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem22 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip23 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem23 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem23 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip24 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem24 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem24 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip25 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem25 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem25 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip26 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem26 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem26 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip27 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem27 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem27 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip28 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem28 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem28 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip29 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem29 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem29 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip30 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem30 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem30 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip31 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem31 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem31 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip32 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem32 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem32 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip33 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem33 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem33 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip34 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem34 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem34 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip35 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem35 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem35 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip36 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem36 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem36 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip37 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem37 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem37 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip38 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem38 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem38 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip39 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem39 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem39 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip40 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem40 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem40 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel()
        Me.smallImages = New System.Windows.Forms.ImageList()
        Me.mediumImages = New System.Windows.Forms.ImageList()
        Me.largeImages = New System.Windows.Forms.ImageList()
        Me.bsIssues = New System.Windows.Forms.BindingSource()
        Me.ObmeRelDataSet = New IxreRix.ObmeRelDataSet()
        Me.taIssues = New IxreRix.ObmeRelDataSetTableAdapters.IssuesTableAdapter()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.lblRecordxOFx = New DevExpress.XtraBars.BarStaticItem()
        Me.lblCurrentRecord = New DevExpress.XtraBars.BarStaticItem()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.ApplicationMenu2 = New DevExpress.XtraBars.Ribbon.ApplicationMenu()
        Me.rbProductionCounts = New DevExpress.XtraBars.BarButtonItem()
        Me.rmPrintOptions = New DevExpress.XtraBars.BarSubItem()
        Me.rbPrintRecord = New DevExpress.XtraBars.BarButtonItem()
        Me.rbQuickPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPrintPreview = New DevExpress.XtraBars.BarButtonItem()
        Me.rbModuleSettings = New DevExpress.XtraBars.BarButtonItem()
        Me.rmGridOptions = New DevExpress.XtraBars.BarSubItem()
        Me.rbGridPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGridSave = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGridReset = New DevExpress.XtraBars.BarButtonItem()
        Me.rbEditLines = New DevExpress.XtraBars.BarButtonItem()
        Me.rbExit = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMoveFirst = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMovePrevious = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMoveNext = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMoveLast = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBAddNew = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBPostChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBCancelChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.rbAddRecord = New DevExpress.XtraBars.BarButtonItem()
        Me.rbSaveChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.rbFilterWizard = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDefaultFilter = New DevExpress.XtraBars.BarButtonItem()
        Me.rbFilterUrgent = New DevExpress.XtraBars.BarButtonItem()
        Me.rbFilterOpen = New DevExpress.XtraBars.BarButtonItem()
        Me.rbFilterAll = New DevExpress.XtraBars.BarButtonItem()
        Me.rbReportMaster = New DevExpress.XtraBars.BarButtonItem()
        Me.rbReportIssueWizard = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRptDownTime = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRptStatus = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRptIssueParts = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRepTopTEN = New DevExpress.XtraBars.BarButtonItem()
        Me.rmRptCountsIssues = New DevExpress.XtraBars.BarSubItem()
        Me.rbRptCounts7 = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRptCounts14 = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRptCountsMonth = New DevExpress.XtraBars.BarButtonItem()
        Me.rmAssignments = New DevExpress.XtraBars.BarSubItem()
        Me.rbAssignmentCurrent = New DevExpress.XtraBars.BarButtonItem()
        Me.rbAssigmentRange = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRptPredictive = New DevExpress.XtraBars.BarButtonItem()
        Me.rbFind = New DevExpress.XtraBars.BarButtonItem()
        Me.rbMailIssue = New DevExpress.XtraBars.BarButtonItem()
        Me.rbMailAssignment = New DevExpress.XtraBars.BarButtonItem()
        Me.rmHelp = New DevExpress.XtraBars.BarSubItem()
        Me.rbHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.rbBrowseHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.ImageList2 = New System.Windows.Forms.ImageList()
        Me.pageHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgRecords = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgPrintOptions = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgSend = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgFilters = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgFind = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgExit = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pageReports = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgMasterRpt = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgIssueReports = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgRptProduction = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgRptAssignments = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgRptPredictive = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager()
        Me.pnlShortcuts = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.barShortcuts = New DevExpress.XtraNavBar.NavBarGroup()
        Me.nbPreviewIssue = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbProductionCounts = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbMasterReport = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbSortOpen = New DevExpress.XtraNavBar.NavBarItem()
        Me.TabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.tabLookup = New DevExpress.XtraTab.XtraTabPage()
        Me.ckShowGrouping = New DevExpress.XtraEditors.CheckEdit()
        Me.ckFilterRow = New DevExpress.XtraEditors.CheckEdit()
        Me.memoReading = New DevExpress.XtraEditors.MemoEdit()
        Me.btnRefresh = New DevExpress.XtraEditors.SimpleButton()
        Me.cboViewOptions = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.gridLookup = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAssetRef = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssueID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssueType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReportedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCrew = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDownTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLine = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassification = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colContactName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContactPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContactEMail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIssueDetails = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colManager = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssignedTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmployID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateResolved = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompletionNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsCompleted = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEMailed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHasWO = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWorkID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSavedHistory = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.txtAssetRef = New DevExpress.XtraEditors.TextEdit()
        Me.btnEditDetails = New DevExpress.XtraEditors.SimpleButton()
        Me.btnContact = New DevExpress.XtraEditors.SimpleButton()
        Me.txtPhone = New DevExpress.XtraEditors.TextEdit()
        Me.txtContactName = New DevExpress.XtraEditors.TextEdit()
        Me.btnClassification = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIssue = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCrew = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAsset = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLine = New DevExpress.XtraEditors.SimpleButton()
        Me.txtAsset = New DevExpress.XtraEditors.TextEdit()
        Me.btnReportedBy = New DevExpress.XtraEditors.SimpleButton()
        Me.txtReportedBy = New DevExpress.XtraEditors.TextEdit()
        Me.dateIssue = New DevExpress.XtraEditors.DateEdit()
        Me.memoDetails = New DevExpress.XtraEditors.MemoEdit()
        Me.txtReference = New DevExpress.XtraEditors.TextEdit()
        Me.spinMinutes = New DevExpress.XtraEditors.SpinEdit()
        Me.spinHours = New DevExpress.XtraEditors.SpinEdit()
        Me.cboStatus = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.cboLine = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboIssue = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboClass = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboCrew = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtEMail = New DevExpress.XtraEditors.ButtonEdit()
        Me.timeIssue = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblReference = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDateIssue = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblIssueTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblReportedBy = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblCrew = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblMemoDetails = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.groupDownTime = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblDownHours = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblTimeMinutes = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.groupIssue = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblAsset = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblProblem = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblStatus = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblSystem = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblClass = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.groupContact = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblContactName = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPhone = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblEMail = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.tabOpenIssue = New DevExpress.XtraTab.XtraTabPage()
        Me.btnEditCompletion = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.btnSaveHistory = New DevExpress.XtraEditors.SimpleButton()
        Me.btnIssueParts = New DevExpress.XtraEditors.SimpleButton()
        Me.btnWorkAssignment = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCreateWO = New DevExpress.XtraEditors.SimpleButton()
        Me.groupCompletionDetails = New DevExpress.XtraEditors.GroupControl()
        Me.memoCompletion = New DevExpress.XtraEditors.MemoEdit()
        Me.groupAssignments = New DevExpress.XtraEditors.GroupControl()
        Me.ckNoticeSent = New DevExpress.XtraEditors.CheckEdit()
        Me.ckCompleted = New DevExpress.XtraEditors.CheckEdit()
        Me.dateResolved = New DevExpress.XtraEditors.DateEdit()
        Me.lblDateResolved = New DevExpress.XtraEditors.LabelControl()
        Me.btnAssignment = New DevExpress.XtraEditors.SimpleButton()
        Me.txtAssignment = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.btnManager = New DevExpress.XtraEditors.SimpleButton()
        Me.txtManager = New DevExpress.XtraEditors.TextEdit()
        Me.lblManager = New DevExpress.XtraEditors.LabelControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.bsIssues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplicationMenu2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlShortcuts.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.tabLookup.SuspendLayout()
        CType(Me.ckShowGrouping.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckFilterRow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoReading.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboViewOptions.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDetails.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtAssetRef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhone.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContactName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAsset.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReportedBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateIssue.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateIssue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoDetails.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReference.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinMinutes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinHours.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboLine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboIssue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboClass.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCrew.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEMail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.timeIssue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblReference, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDateIssue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIssueTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblReportedBy, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCrew, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMemoDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupDownTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDownHours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTimeMinutes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupIssue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAsset, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblProblem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSystem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblClass, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblContactName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEMail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabOpenIssue.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.groupCompletionDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupCompletionDetails.SuspendLayout()
        CType(Me.memoCompletion.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupAssignments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupAssignments.SuspendLayout()
        CType(Me.ckNoticeSent.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckCompleted.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateResolved.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateResolved.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAssignment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtManager.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Office 2010 Blue"
        '
        'smallImages
        '
        Me.smallImages.ImageStream = CType(resources.GetObject("smallImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.smallImages.TransparentColor = System.Drawing.Color.Transparent
        Me.smallImages.Images.SetKeyName(0, "cancel16_h.png")
        Me.smallImages.Images.SetKeyName(1, "delete16_h.png")
        Me.smallImages.Images.SetKeyName(2, "first16_h.png")
        Me.smallImages.Images.SetKeyName(3, "insert16_h.png")
        Me.smallImages.Images.SetKeyName(4, "last16_h.png")
        Me.smallImages.Images.SetKeyName(5, "next16_h.png")
        Me.smallImages.Images.SetKeyName(6, "post16_h.png")
        Me.smallImages.Images.SetKeyName(7, "previous16_h.png")
        Me.smallImages.Images.SetKeyName(8, "CompleteOK1_16.png")
        Me.smallImages.Images.SetKeyName(9, "information2 16h.png")
        Me.smallImages.Images.SetKeyName(10, "realvista_networking_urgent_16h.png")
        Me.smallImages.Images.SetKeyName(11, "Alerts16h.png")
        Me.smallImages.Images.SetKeyName(12, "Status 16h.png")
        Me.smallImages.Images.SetKeyName(13, "Priority16h.png")
        Me.smallImages.Images.SetKeyName(14, "Issue16h.png")
        Me.smallImages.Images.SetKeyName(15, "_Help_16h.png")
        Me.smallImages.Images.SetKeyName(16, "_Help16h.png")
        '
        'mediumImages
        '
        Me.mediumImages.ImageStream = CType(resources.GetObject("mediumImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.mediumImages.TransparentColor = System.Drawing.Color.Transparent
        Me.mediumImages.Images.SetKeyName(0, "Preview Doc 24h.png")
        Me.mediumImages.Images.SetKeyName(1, "magic-wand24h.png")
        Me.mediumImages.Images.SetKeyName(2, "calculator24h.png")
        Me.mediumImages.Images.SetKeyName(3, "realvista_medical_emergency_24h.png")
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "flash_32h.png")
        Me.largeImages.Images.SetKeyName(1, "Issue_Labor_32h.png")
        Me.largeImages.Images.SetKeyName(2, "Issue_History_32h.png")
        Me.largeImages.Images.SetKeyName(3, "Issue_WO_32h.png")
        Me.largeImages.Images.SetKeyName(4, "Issue_Mail_32h.png")
        Me.largeImages.Images.SetKeyName(5, "Issue_Parts_32h.png")
        Me.largeImages.Images.SetKeyName(6, "Issue_Add_32h.png")
        Me.largeImages.Images.SetKeyName(7, "Issue_Save_32h.png")
        Me.largeImages.Images.SetKeyName(8, "Issue_All32h.png")
        Me.largeImages.Images.SetKeyName(9, "Issue_Needs_Attention32h.png")
        Me.largeImages.Images.SetKeyName(10, "Issue_Urgent32h.png")
        Me.largeImages.Images.SetKeyName(11, "SortAndFilter32.png")
        Me.largeImages.Images.SetKeyName(12, "Sort_Wizard_32h.png")
        Me.largeImages.Images.SetKeyName(13, "sort_az_descending_32.png")
        Me.largeImages.Images.SetKeyName(14, "PrintDialog_32x32h.png")
        Me.largeImages.Images.SetKeyName(15, "Preview_32x32h.png")
        Me.largeImages.Images.SetKeyName(16, "Print_32x32h.png")
        Me.largeImages.Images.SetKeyName(17, "Print32h.png")
        Me.largeImages.Images.SetKeyName(18, "ProductionCounts32.png")
        Me.largeImages.Images.SetKeyName(19, "Properties32h.png")
        Me.largeImages.Images.SetKeyName(20, "Issue_Wizard_32h.png")
        Me.largeImages.Images.SetKeyName(21, "Master_Report_32h.png")
        Me.largeImages.Images.SetKeyName(22, "Issue_Labor_32h.png")
        Me.largeImages.Images.SetKeyName(23, "Issue_Hours_32h.png")
        Me.largeImages.Images.SetKeyName(24, "Issue_Parts_32h.png")
        Me.largeImages.Images.SetKeyName(25, "Issue_Status_32h.png")
        Me.largeImages.Images.SetKeyName(26, "Predictive32h.png")
        Me.largeImages.Images.SetKeyName(27, "Issue_Production_32h.png")
        Me.largeImages.Images.SetKeyName(28, "TopTen_32h.png")
        Me.largeImages.Images.SetKeyName(29, "realvista_projectmanagment_manufacturing_32h.png")
        Me.largeImages.Images.SetKeyName(30, "MaintenanceIssues32h.png")
        Me.largeImages.Images.SetKeyName(31, "GeneralIssues32h.png")
        Me.largeImages.Images.SetKeyName(32, "Find32.png")
        Me.largeImages.Images.SetKeyName(33, "Close2_32h.png")
        Me.largeImages.Images.SetKeyName(34, "table_options32h.png")
        Me.largeImages.Images.SetKeyName(35, "table_print32h.png")
        Me.largeImages.Images.SetKeyName(36, "table_save32h.png")
        Me.largeImages.Images.SetKeyName(37, "table-undo32h.png")
        '
        'bsIssues
        '
        Me.bsIssues.DataMember = "Issues"
        Me.bsIssues.DataSource = Me.ObmeRelDataSet
        '
        'ObmeRelDataSet
        '
        Me.ObmeRelDataSet.DataSetName = "ObmeRelDataSet"
        Me.ObmeRelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taIssues
        '
        Me.taIssues.ClearBeforeFill = True
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblRecordxOFx)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblCurrentRecord)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 650)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1259, 32)
        '
        'lblRecordxOFx
        '
        Me.lblRecordxOFx.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lblRecordxOFx.Caption = "No Current Record"
        Me.lblRecordxOFx.Id = 9
        Me.lblRecordxOFx.Name = "lblRecordxOFx"
        Me.lblRecordxOFx.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblCurrentRecord
        '
        Me.lblCurrentRecord.Caption = "No Current Record"
        Me.lblCurrentRecord.Id = 10
        Me.lblCurrentRecord.Name = "lblCurrentRecord"
        Me.lblCurrentRecord.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ApplicationButtonDropDownControl = Me.ApplicationMenu2
        Me.RibbonControl1.ApplicationButtonText = "File"
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.smallImages
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.rbDBMoveFirst, Me.rbDBMovePrevious, Me.rbDBMoveNext, Me.rbDBMoveLast, Me.rbDBAddNew, Me.rbDBDelete, Me.rbDBPostChanges, Me.rbDBCancelChanges, Me.lblRecordxOFx, Me.lblCurrentRecord, Me.rbAddRecord, Me.rbSaveChanges, Me.rbFilterWizard, Me.rbDefaultFilter, Me.rbFilterUrgent, Me.rbFilterOpen, Me.rbFilterAll, Me.rmPrintOptions, Me.rbQuickPrint, Me.rbPrintPreview, Me.rbPrintRecord, Me.rbProductionCounts, Me.rbModuleSettings, Me.rbReportMaster, Me.rbReportIssueWizard, Me.rbRptDownTime, Me.rbRptStatus, Me.rbRptIssueParts, Me.rbRepTopTEN, Me.rmRptCountsIssues, Me.rmAssignments, Me.rbRptPredictive, Me.rbRptCounts7, Me.rbRptCounts14, Me.rbRptCountsMonth, Me.rbAssignmentCurrent, Me.rbAssigmentRange, Me.rbEditLines, Me.rbFind, Me.rbExit, Me.rmGridOptions, Me.rbGridPrint, Me.rbGridSave, Me.rbGridReset, Me.rbMailIssue, Me.rbMailAssignment, Me.rmHelp, Me.rbHelp, Me.rbBrowseHelp})
        Me.RibbonControl1.LargeImages = Me.ImageList2
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 51
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.PageHeaderItemLinks.Add(Me.rmHelp)
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.pageHome, Me.pageReports})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[True]
        Me.RibbonControl1.Size = New System.Drawing.Size(1259, 145)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveFirst)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMovePrevious)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveNext)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveLast)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBAddNew, True)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBDelete)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBPostChanges, True)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBCancelChanges)
        '
        'ApplicationMenu2
        '
        Me.ApplicationMenu2.ItemLinks.Add(Me.rbProductionCounts)
        Me.ApplicationMenu2.ItemLinks.Add(Me.rmPrintOptions, True)
        Me.ApplicationMenu2.ItemLinks.Add(Me.rbModuleSettings, True)
        Me.ApplicationMenu2.ItemLinks.Add(Me.rmGridOptions, True)
        Me.ApplicationMenu2.ItemLinks.Add(Me.rbEditLines, True)
        Me.ApplicationMenu2.ItemLinks.Add(Me.rbExit, True)
        Me.ApplicationMenu2.Name = "ApplicationMenu2"
        Me.ApplicationMenu2.Ribbon = Me.RibbonControl1
        '
        'rbProductionCounts
        '
        Me.rbProductionCounts.Caption = "Enter Production Counts"
        Me.rbProductionCounts.Description = "Allows you to enter daily production counts"
        Me.rbProductionCounts.Id = 23
        Me.rbProductionCounts.LargeImageIndex = 18
        Me.rbProductionCounts.Name = "rbProductionCounts"
        '
        'rmPrintOptions
        '
        Me.rmPrintOptions.Caption = "Print Options"
        Me.rmPrintOptions.Description = "Provides various print options"
        Me.rmPrintOptions.Id = 18
        Me.rmPrintOptions.LargeImageIndex = 17
        Me.rmPrintOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintRecord), New DevExpress.XtraBars.LinkPersistInfo(Me.rbQuickPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintPreview)})
        Me.rmPrintOptions.Name = "rmPrintOptions"
        '
        'rbPrintRecord
        '
        Me.rbPrintRecord.Caption = "Print Record"
        Me.rbPrintRecord.Description = "Allows you to select a printer, copies, etc prior to printing"
        Me.rbPrintRecord.Id = 22
        Me.rbPrintRecord.LargeImageIndex = 14
        Me.rbPrintRecord.Name = "rbPrintRecord"
        '
        'rbQuickPrint
        '
        Me.rbQuickPrint.Caption = "Quick Print"
        Me.rbQuickPrint.Description = "Sends the current document directly to the default printer"
        Me.rbQuickPrint.Id = 20
        Me.rbQuickPrint.LargeImageIndex = 16
        Me.rbQuickPrint.Name = "rbQuickPrint"
        '
        'rbPrintPreview
        '
        Me.rbPrintPreview.Caption = "Print Preview"
        Me.rbPrintPreview.Description = "Allows to preview the document prior to printing"
        Me.rbPrintPreview.Id = 21
        Me.rbPrintPreview.LargeImageIndex = 15
        Me.rbPrintPreview.Name = "rbPrintPreview"
        '
        'rbModuleSettings
        '
        Me.rbModuleSettings.Caption = "Module Settings"
        Me.rbModuleSettings.Description = "Allows you to setup various module setting"
        Me.rbModuleSettings.Id = 24
        Me.rbModuleSettings.LargeImageIndex = 19
        Me.rbModuleSettings.Name = "rbModuleSettings"
        '
        'rmGridOptions
        '
        Me.rmGridOptions.Caption = "Main Grid Options"
        Me.rmGridOptions.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmGridOptions.Description = "Allows you to save the current layout or print the grid"
        Me.rmGridOptions.Id = 42
        Me.rmGridOptions.LargeImageIndex = 32
        Me.rmGridOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridSave), New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridReset)})
        Me.rmGridOptions.Name = "rmGridOptions"
        '
        'rbGridPrint
        '
        Me.rbGridPrint.Caption = "Print Lookup Grid"
        Me.rbGridPrint.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbGridPrint.Description = "Provides a print preview of the current lookup grid"
        Me.rbGridPrint.Id = 43
        Me.rbGridPrint.LargeImageIndex = 33
        Me.rbGridPrint.Name = "rbGridPrint"
        '
        'rbGridSave
        '
        Me.rbGridSave.Caption = "Save Grid Layout"
        Me.rbGridSave.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbGridSave.Description = "Saves the current grid layour to be reopned on the next load"
        Me.rbGridSave.Id = 44
        Me.rbGridSave.LargeImageIndex = 34
        Me.rbGridSave.Name = "rbGridSave"
        '
        'rbGridReset
        '
        Me.rbGridReset.Caption = "Reset Grid Layout"
        Me.rbGridReset.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbGridReset.Description = "Resets the lookup grid to default settings"
        Me.rbGridReset.Id = 45
        Me.rbGridReset.LargeImageIndex = 35
        Me.rbGridReset.Name = "rbGridReset"
        '
        'rbEditLines
        '
        Me.rbEditLines.Caption = "Edit Lines or Locations List"
        Me.rbEditLines.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbEditLines.Description = "Add or edit the Lines and Locations Lists"
        Me.rbEditLines.Id = 39
        Me.rbEditLines.LargeImageIndex = 29
        Me.rbEditLines.Name = "rbEditLines"
        '
        'rbExit
        '
        Me.rbExit.Caption = "Exit Module"
        Me.rbExit.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbExit.Description = "Exit the Module"
        Me.rbExit.Id = 41
        Me.rbExit.LargeImageIndex = 31
        Me.rbExit.Name = "rbExit"
        '
        'rbDBMoveFirst
        '
        Me.rbDBMoveFirst.Caption = "Move First"
        Me.rbDBMoveFirst.Id = 1
        Me.rbDBMoveFirst.ImageIndex = 2
        Me.rbDBMoveFirst.Name = "rbDBMoveFirst"
        ToolTipTitleItem1.Text = "Move First"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Moves to the first record"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.rbDBMoveFirst.SuperTip = SuperToolTip1
        '
        'rbDBMovePrevious
        '
        Me.rbDBMovePrevious.Caption = "Move Previous"
        Me.rbDBMovePrevious.Id = 2
        Me.rbDBMovePrevious.ImageIndex = 7
        Me.rbDBMovePrevious.Name = "rbDBMovePrevious"
        ToolTipTitleItem2.Text = "Move Previous"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Moves to the previous record"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.rbDBMovePrevious.SuperTip = SuperToolTip2
        '
        'rbDBMoveNext
        '
        Me.rbDBMoveNext.Caption = "Move Next"
        Me.rbDBMoveNext.Id = 3
        Me.rbDBMoveNext.ImageIndex = 5
        Me.rbDBMoveNext.Name = "rbDBMoveNext"
        ToolTipTitleItem3.Text = "Move Next"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Moves to the next record"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.rbDBMoveNext.SuperTip = SuperToolTip3
        '
        'rbDBMoveLast
        '
        Me.rbDBMoveLast.Caption = "Move Last"
        Me.rbDBMoveLast.Id = 4
        Me.rbDBMoveLast.ImageIndex = 4
        Me.rbDBMoveLast.Name = "rbDBMoveLast"
        ToolTipTitleItem4.Text = "Move Last"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Moves to the last record"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.rbDBMoveLast.SuperTip = SuperToolTip4
        '
        'rbDBAddNew
        '
        Me.rbDBAddNew.Caption = "Add New"
        Me.rbDBAddNew.Id = 5
        Me.rbDBAddNew.ImageIndex = 3
        Me.rbDBAddNew.Name = "rbDBAddNew"
        ToolTipTitleItem5.Text = "Add New"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Creates a new record"
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.rbDBAddNew.SuperTip = SuperToolTip5
        '
        'rbDBDelete
        '
        Me.rbDBDelete.Caption = "Delete Record"
        Me.rbDBDelete.Id = 6
        Me.rbDBDelete.ImageIndex = 1
        Me.rbDBDelete.Name = "rbDBDelete"
        ToolTipTitleItem6.Text = "Delete record"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Deletes the current record"
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.rbDBDelete.SuperTip = SuperToolTip6
        '
        'rbDBPostChanges
        '
        Me.rbDBPostChanges.Caption = "Post Changes"
        Me.rbDBPostChanges.Id = 7
        Me.rbDBPostChanges.ImageIndex = 6
        Me.rbDBPostChanges.Name = "rbDBPostChanges"
        ToolTipTitleItem7.Text = "Post Changes"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Saves recent changes"
        SuperToolTip7.Items.Add(ToolTipTitleItem7)
        SuperToolTip7.Items.Add(ToolTipItem7)
        Me.rbDBPostChanges.SuperTip = SuperToolTip7
        '
        'rbDBCancelChanges
        '
        Me.rbDBCancelChanges.Caption = "Cancel Changes"
        Me.rbDBCancelChanges.Id = 8
        Me.rbDBCancelChanges.ImageIndex = 0
        Me.rbDBCancelChanges.Name = "rbDBCancelChanges"
        ToolTipTitleItem8.Text = "Cancel Changes"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Cancels recent changes"
        SuperToolTip8.Items.Add(ToolTipTitleItem8)
        SuperToolTip8.Items.Add(ToolTipItem8)
        Me.rbDBCancelChanges.SuperTip = SuperToolTip8
        '
        'rbAddRecord
        '
        Me.rbAddRecord.Caption = "Add Issue"
        Me.rbAddRecord.Id = 11
        Me.rbAddRecord.LargeImageIndex = 6
        Me.rbAddRecord.Name = "rbAddRecord"
        ToolTipTitleItem9.Text = "Add Issue"
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "Create a new record"
        SuperToolTip9.Items.Add(ToolTipTitleItem9)
        SuperToolTip9.Items.Add(ToolTipItem9)
        Me.rbAddRecord.SuperTip = SuperToolTip9
        '
        'rbSaveChanges
        '
        Me.rbSaveChanges.Caption = "Save Changes"
        Me.rbSaveChanges.Id = 12
        Me.rbSaveChanges.LargeImageIndex = 7
        Me.rbSaveChanges.Name = "rbSaveChanges"
        ToolTipTitleItem10.Text = "Save Changes"
        ToolTipItem10.LeftIndent = 6
        ToolTipItem10.Text = "Saves recent changes to the database"
        SuperToolTip10.Items.Add(ToolTipTitleItem10)
        SuperToolTip10.Items.Add(ToolTipItem10)
        Me.rbSaveChanges.SuperTip = SuperToolTip10
        '
        'rbFilterWizard
        '
        Me.rbFilterWizard.Caption = "Filter Wizard"
        Me.rbFilterWizard.Id = 13
        Me.rbFilterWizard.LargeImageIndex = 12
        Me.rbFilterWizard.Name = "rbFilterWizard"
        ToolTipTitleItem11.Text = "Filter Wizard"
        ToolTipItem11.LeftIndent = 6
        ToolTipItem11.Text = "Opens the issues filter wizard"
        SuperToolTip11.Items.Add(ToolTipTitleItem11)
        SuperToolTip11.Items.Add(ToolTipItem11)
        Me.rbFilterWizard.SuperTip = SuperToolTip11
        '
        'rbDefaultFilter
        '
        Me.rbDefaultFilter.Caption = "Default Filter"
        Me.rbDefaultFilter.Id = 14
        Me.rbDefaultFilter.LargeImageIndex = 11
        Me.rbDefaultFilter.Name = "rbDefaultFilter"
        ToolTipTitleItem12.Text = "Default Filter"
        ToolTipItem12.LeftIndent = 6
        ToolTipItem12.Text = "Filters the database by default settings"
        SuperToolTip12.Items.Add(ToolTipTitleItem12)
        SuperToolTip12.Items.Add(ToolTipItem12)
        Me.rbDefaultFilter.SuperTip = SuperToolTip12
        '
        'rbFilterUrgent
        '
        Me.rbFilterUrgent.Caption = "Urgent Issues"
        Me.rbFilterUrgent.Id = 15
        Me.rbFilterUrgent.LargeImageIndex = 10
        Me.rbFilterUrgent.Name = "rbFilterUrgent"
        ToolTipTitleItem13.Text = "Urgent Issues"
        ToolTipItem13.LeftIndent = 6
        ToolTipItem13.Text = "Filters the database by ugent issues"
        SuperToolTip13.Items.Add(ToolTipTitleItem13)
        SuperToolTip13.Items.Add(ToolTipItem13)
        Me.rbFilterUrgent.SuperTip = SuperToolTip13
        '
        'rbFilterOpen
        '
        Me.rbFilterOpen.Caption = "Open Issues"
        Me.rbFilterOpen.Id = 16
        Me.rbFilterOpen.LargeImageIndex = 9
        Me.rbFilterOpen.Name = "rbFilterOpen"
        ToolTipTitleItem14.Text = "Open Issues"
        ToolTipItem14.LeftIndent = 6
        ToolTipItem14.Text = "Filters the database by open  issues"
        SuperToolTip14.Items.Add(ToolTipTitleItem14)
        SuperToolTip14.Items.Add(ToolTipItem14)
        Me.rbFilterOpen.SuperTip = SuperToolTip14
        '
        'rbFilterAll
        '
        Me.rbFilterAll.Caption = "Show All"
        Me.rbFilterAll.Id = 17
        Me.rbFilterAll.LargeImageIndex = 8
        Me.rbFilterAll.Name = "rbFilterAll"
        ToolTipTitleItem15.Text = "Show All"
        ToolTipItem15.LeftIndent = 6
        ToolTipItem15.Text = "Shows all issues"
        SuperToolTip15.Items.Add(ToolTipTitleItem15)
        SuperToolTip15.Items.Add(ToolTipItem15)
        Me.rbFilterAll.SuperTip = SuperToolTip15
        '
        'rbReportMaster
        '
        Me.rbReportMaster.Caption = "Master Summary"
        Me.rbReportMaster.Id = 25
        Me.rbReportMaster.LargeImageIndex = 21
        Me.rbReportMaster.Name = "rbReportMaster"
        ToolTipTitleItem16.Text = "Master Summary Report"
        ToolTipItem16.LeftIndent = 6
        ToolTipItem16.Text = "Reports on issues, production and more"
        SuperToolTip16.Items.Add(ToolTipTitleItem16)
        SuperToolTip16.Items.Add(ToolTipItem16)
        Me.rbReportMaster.SuperTip = SuperToolTip16
        '
        'rbReportIssueWizard
        '
        Me.rbReportIssueWizard.Caption = "Issues Wizard"
        Me.rbReportIssueWizard.Id = 26
        Me.rbReportIssueWizard.LargeImageIndex = 20
        Me.rbReportIssueWizard.Name = "rbReportIssueWizard"
        ToolTipTitleItem17.Text = "Issues Wizard"
        ToolTipItem17.LeftIndent = 6
        ToolTipItem17.Text = "Opens the issues report wizard"
        SuperToolTip17.Items.Add(ToolTipTitleItem17)
        SuperToolTip17.Items.Add(ToolTipItem17)
        Me.rbReportIssueWizard.SuperTip = SuperToolTip17
        '
        'rbRptDownTime
        '
        Me.rbRptDownTime.Caption = "Down Time Report"
        Me.rbRptDownTime.Id = 27
        Me.rbRptDownTime.LargeImageIndex = 23
        Me.rbRptDownTime.Name = "rbRptDownTime"
        ToolTipTitleItem18.Text = "Down Time Report"
        ToolTipItem18.LeftIndent = 6
        ToolTipItem18.Text = "Opens the Down Time Report Wizard"
        SuperToolTip18.Items.Add(ToolTipTitleItem18)
        SuperToolTip18.Items.Add(ToolTipItem18)
        Me.rbRptDownTime.SuperTip = SuperToolTip18
        '
        'rbRptStatus
        '
        Me.rbRptStatus.Caption = "Status Report"
        Me.rbRptStatus.Id = 28
        Me.rbRptStatus.LargeImageIndex = 25
        Me.rbRptStatus.Name = "rbRptStatus"
        ToolTipTitleItem19.Text = "Status Report"
        ToolTipItem19.LeftIndent = 6
        ToolTipItem19.Text = "Opens the issues status report wizard"
        SuperToolTip19.Items.Add(ToolTipTitleItem19)
        SuperToolTip19.Items.Add(ToolTipItem19)
        Me.rbRptStatus.SuperTip = SuperToolTip19
        '
        'rbRptIssueParts
        '
        Me.rbRptIssueParts.Caption = "Parts Usage"
        Me.rbRptIssueParts.Id = 29
        Me.rbRptIssueParts.LargeImageIndex = 24
        Me.rbRptIssueParts.Name = "rbRptIssueParts"
        ToolTipTitleItem20.Text = "Parts Usage"
        ToolTipItem20.LeftIndent = 6
        ToolTipItem20.Text = "Reports on part usage for a given date range"
        SuperToolTip20.Items.Add(ToolTipTitleItem20)
        SuperToolTip20.Items.Add(ToolTipItem20)
        Me.rbRptIssueParts.SuperTip = SuperToolTip20
        '
        'rbRepTopTEN
        '
        Me.rbRepTopTEN.Caption = "Top 10 Issues"
        Me.rbRepTopTEN.Id = 30
        Me.rbRepTopTEN.LargeImageIndex = 28
        Me.rbRepTopTEN.Name = "rbRepTopTEN"
        ToolTipTitleItem21.Text = "Top Ten Issues"
        ToolTipItem21.LeftIndent = 6
        ToolTipItem21.Text = "Reports on the top 10 issues based on a wizard's criteria"
        SuperToolTip21.Items.Add(ToolTipTitleItem21)
        SuperToolTip21.Items.Add(ToolTipItem21)
        Me.rbRepTopTEN.SuperTip = SuperToolTip21
        '
        'rmRptCountsIssues
        '
        Me.rmRptCountsIssues.Caption = "Counts and Issues"
        Me.rmRptCountsIssues.Id = 31
        Me.rmRptCountsIssues.LargeImageIndex = 27
        Me.rmRptCountsIssues.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbRptCounts7), New DevExpress.XtraBars.LinkPersistInfo(Me.rbRptCounts14), New DevExpress.XtraBars.LinkPersistInfo(Me.rbRptCountsMonth)})
        Me.rmRptCountsIssues.Name = "rmRptCountsIssues"
        ToolTipTitleItem22.Text = "Counts and Issues"
        ToolTipItem22.LeftIndent = 6
        ToolTipItem22.Text = "Reports on production counts and reported issues"
        SuperToolTip22.Items.Add(ToolTipTitleItem22)
        SuperToolTip22.Items.Add(ToolTipItem22)
        Me.rmRptCountsIssues.SuperTip = SuperToolTip22
        '
        'rbRptCounts7
        '
        Me.rbRptCounts7.Caption = "7 Days"
        Me.rbRptCounts7.Id = 34
        Me.rbRptCounts7.Name = "rbRptCounts7"
        '
        'rbRptCounts14
        '
        Me.rbRptCounts14.Caption = "14 Days"
        Me.rbRptCounts14.Id = 35
        Me.rbRptCounts14.Name = "rbRptCounts14"
        '
        'rbRptCountsMonth
        '
        Me.rbRptCountsMonth.Caption = "Month"
        Me.rbRptCountsMonth.Id = 36
        Me.rbRptCountsMonth.Name = "rbRptCountsMonth"
        '
        'rmAssignments
        '
        Me.rmAssignments.Caption = "Work Assignments"
        Me.rmAssignments.Id = 32
        Me.rmAssignments.LargeImageIndex = 22
        Me.rmAssignments.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbAssignmentCurrent), New DevExpress.XtraBars.LinkPersistInfo(Me.rbAssigmentRange)})
        Me.rmAssignments.Name = "rmAssignments"
        ToolTipTitleItem23.Text = "Work Assignments"
        ToolTipItem23.LeftIndent = 6
        ToolTipItem23.Text = "Prints work assignments for selected issues"
        SuperToolTip23.Items.Add(ToolTipTitleItem23)
        SuperToolTip23.Items.Add(ToolTipItem23)
        Me.rmAssignments.SuperTip = SuperToolTip23
        '
        'rbAssignmentCurrent
        '
        Me.rbAssignmentCurrent.Caption = "Print Current Issue"
        Me.rbAssignmentCurrent.Id = 37
        Me.rbAssignmentCurrent.Name = "rbAssignmentCurrent"
        '
        'rbAssigmentRange
        '
        Me.rbAssigmentRange.Caption = "Date Range"
        Me.rbAssigmentRange.Id = 38
        Me.rbAssigmentRange.Name = "rbAssigmentRange"
        '
        'rbRptPredictive
        '
        Me.rbRptPredictive.Caption = "Predictive Maintenance"
        Me.rbRptPredictive.Id = 33
        Me.rbRptPredictive.LargeImageIndex = 26
        Me.rbRptPredictive.Name = "rbRptPredictive"
        ToolTipTitleItem24.Text = "Predictive Maintenance"
        ToolTipItem24.LeftIndent = 6
        ToolTipItem24.Text = "Creates a predictive maintenance report from reported issues"
        SuperToolTip24.Items.Add(ToolTipTitleItem24)
        SuperToolTip24.Items.Add(ToolTipItem24)
        Me.rbRptPredictive.SuperTip = SuperToolTip24
        '
        'rbFind
        '
        Me.rbFind.Caption = "Search"
        Me.rbFind.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbFind.Id = 40
        Me.rbFind.LargeImageIndex = 30
        Me.rbFind.Name = "rbFind"
        '
        'rbMailIssue
        '
        Me.rbMailIssue.Caption = "Mail Issue"
        Me.rbMailIssue.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbMailIssue.Id = 46
        Me.rbMailIssue.LargeImageIndex = 36
        Me.rbMailIssue.Name = "rbMailIssue"
        '
        'rbMailAssignment
        '
        Me.rbMailAssignment.Caption = "Mail Work Assignment"
        Me.rbMailAssignment.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbMailAssignment.Id = 47
        Me.rbMailAssignment.LargeImageIndex = 1
        Me.rbMailAssignment.Name = "rbMailAssignment"
        '
        'rmHelp
        '
        Me.rmHelp.Caption = "Help"
        Me.rmHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmHelp.Id = 48
        Me.rmHelp.ImageIndex = 15
        Me.rmHelp.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbHelp), New DevExpress.XtraBars.LinkPersistInfo(Me.rbBrowseHelp)})
        Me.rmHelp.Name = "rmHelp"
        '
        'rbHelp
        '
        Me.rbHelp.Caption = "Module Help"
        Me.rbHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbHelp.Id = 49
        Me.rbHelp.ImageIndex = 15
        Me.rbHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.rbHelp.Name = "rbHelp"
        '
        'rbBrowseHelp
        '
        Me.rbBrowseHelp.Caption = "Browse Help Files"
        Me.rbBrowseHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbBrowseHelp.Id = 50
        Me.rbBrowseHelp.ImageIndex = 16
        Me.rbBrowseHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys))
        Me.rbBrowseHelp.Name = "rbBrowseHelp"
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "flash_32h.png")
        Me.ImageList2.Images.SetKeyName(1, "Issue_Labor_32h.png")
        Me.ImageList2.Images.SetKeyName(2, "Issue_History_32h.png")
        Me.ImageList2.Images.SetKeyName(3, "Issue_WO_32h.png")
        Me.ImageList2.Images.SetKeyName(4, "Issue_Mail_32h.png")
        Me.ImageList2.Images.SetKeyName(5, "Issue_Parts_32h.png")
        Me.ImageList2.Images.SetKeyName(6, "Issue_Add_32h.png")
        Me.ImageList2.Images.SetKeyName(7, "Issue_Save_32h.png")
        Me.ImageList2.Images.SetKeyName(8, "Issue_All32h.png")
        Me.ImageList2.Images.SetKeyName(9, "Issue_Needs_Attention32h.png")
        Me.ImageList2.Images.SetKeyName(10, "Issue_Urgent32h.png")
        Me.ImageList2.Images.SetKeyName(11, "SortAndFilter32.png")
        Me.ImageList2.Images.SetKeyName(12, "Sort_Wizard_32h.png")
        Me.ImageList2.Images.SetKeyName(13, "sort_az_descending_32.png")
        Me.ImageList2.Images.SetKeyName(14, "PrintDialog_32x32h.png")
        Me.ImageList2.Images.SetKeyName(15, "Preview_32x32h.png")
        Me.ImageList2.Images.SetKeyName(16, "Print_32x32h.png")
        Me.ImageList2.Images.SetKeyName(17, "Print32h.png")
        Me.ImageList2.Images.SetKeyName(18, "ProductionCounts32.png")
        Me.ImageList2.Images.SetKeyName(19, "Properties32h.png")
        Me.ImageList2.Images.SetKeyName(20, "Issue_Wizard_32h.png")
        Me.ImageList2.Images.SetKeyName(21, "Master_Report_32h.png")
        Me.ImageList2.Images.SetKeyName(22, "Issue_Labor_32h.png")
        Me.ImageList2.Images.SetKeyName(23, "Issue_Hours_32h.png")
        Me.ImageList2.Images.SetKeyName(24, "Issue_Parts_32h.png")
        Me.ImageList2.Images.SetKeyName(25, "Issue_Status_32h.png")
        Me.ImageList2.Images.SetKeyName(26, "Predictive32h.png")
        Me.ImageList2.Images.SetKeyName(27, "Issue_Production_32h.png")
        Me.ImageList2.Images.SetKeyName(28, "TopTen_32h.png")
        Me.ImageList2.Images.SetKeyName(29, "realvista_projectmanagment_manufacturing_32h.png")
        Me.ImageList2.Images.SetKeyName(30, "Find32.png")
        Me.ImageList2.Images.SetKeyName(31, "Close2_32h.png")
        Me.ImageList2.Images.SetKeyName(32, "table_options32h.png")
        Me.ImageList2.Images.SetKeyName(33, "table_print32h.png")
        Me.ImageList2.Images.SetKeyName(34, "table_save32h.png")
        Me.ImageList2.Images.SetKeyName(35, "table-undo32h.png")
        Me.ImageList2.Images.SetKeyName(36, "Mail_Issue_32h.png")
        '
        'pageHome
        '
        Me.pageHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgRecords, Me.rgPrintOptions, Me.rgSend, Me.rgFilters, Me.rgFind, Me.rgExit})
        Me.pageHome.Name = "pageHome"
        Me.pageHome.Text = "Home"
        '
        'rgRecords
        '
        Me.rgRecords.ItemLinks.Add(Me.rbAddRecord)
        Me.rgRecords.ItemLinks.Add(Me.rbSaveChanges)
        Me.rgRecords.Name = "rgRecords"
        Me.rgRecords.ShowCaptionButton = False
        Me.rgRecords.Text = "Records"
        '
        'rgPrintOptions
        '
        Me.rgPrintOptions.ItemLinks.Add(Me.rbPrintRecord)
        Me.rgPrintOptions.ItemLinks.Add(Me.rbQuickPrint)
        Me.rgPrintOptions.ItemLinks.Add(Me.rbPrintPreview)
        Me.rgPrintOptions.Name = "rgPrintOptions"
        Me.rgPrintOptions.ShowCaptionButton = False
        Me.rgPrintOptions.Text = "Print Options"
        '
        'rgSend
        '
        Me.rgSend.ItemLinks.Add(Me.rbMailIssue)
        Me.rgSend.ItemLinks.Add(Me.rbMailAssignment)
        Me.rgSend.Name = "rgSend"
        Me.rgSend.ShowCaptionButton = False
        Me.rgSend.Text = "Send"
        '
        'rgFilters
        '
        Me.rgFilters.ItemLinks.Add(Me.rbFilterWizard)
        Me.rgFilters.ItemLinks.Add(Me.rbDefaultFilter)
        Me.rgFilters.ItemLinks.Add(Me.rbFilterUrgent, True)
        Me.rgFilters.ItemLinks.Add(Me.rbFilterOpen)
        Me.rgFilters.ItemLinks.Add(Me.rbFilterAll)
        Me.rgFilters.Name = "rgFilters"
        Me.rgFilters.Text = "Filter Options"
        '
        'rgFind
        '
        Me.rgFind.ItemLinks.Add(Me.rbFind)
        Me.rgFind.Name = "rgFind"
        Me.rgFind.ShowCaptionButton = False
        Me.rgFind.Text = "Find"
        '
        'rgExit
        '
        Me.rgExit.ItemLinks.Add(Me.rbExit)
        Me.rgExit.Name = "rgExit"
        Me.rgExit.ShowCaptionButton = False
        Me.rgExit.Text = "Exit"
        '
        'pageReports
        '
        Me.pageReports.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgMasterRpt, Me.rgIssueReports, Me.rgRptProduction, Me.rgRptAssignments, Me.rgRptPredictive})
        Me.pageReports.Name = "pageReports"
        Me.pageReports.Text = "Reports"
        '
        'rgMasterRpt
        '
        Me.rgMasterRpt.ItemLinks.Add(Me.rbReportMaster)
        Me.rgMasterRpt.Name = "rgMasterRpt"
        Me.rgMasterRpt.ShowCaptionButton = False
        Me.rgMasterRpt.Text = "Report"
        '
        'rgIssueReports
        '
        Me.rgIssueReports.ItemLinks.Add(Me.rbReportIssueWizard)
        Me.rgIssueReports.ItemLinks.Add(Me.rbRptDownTime)
        Me.rgIssueReports.ItemLinks.Add(Me.rbRptStatus)
        Me.rgIssueReports.ItemLinks.Add(Me.rbRptIssueParts)
        Me.rgIssueReports.ItemLinks.Add(Me.rbRepTopTEN)
        Me.rgIssueReports.Name = "rgIssueReports"
        Me.rgIssueReports.ShowCaptionButton = False
        Me.rgIssueReports.Text = "Issue Reports"
        '
        'rgRptProduction
        '
        Me.rgRptProduction.ItemLinks.Add(Me.rmRptCountsIssues)
        Me.rgRptProduction.Name = "rgRptProduction"
        Me.rgRptProduction.ShowCaptionButton = False
        Me.rgRptProduction.Text = "Production"
        '
        'rgRptAssignments
        '
        Me.rgRptAssignments.ItemLinks.Add(Me.rmAssignments)
        Me.rgRptAssignments.Name = "rgRptAssignments"
        Me.rgRptAssignments.ShowCaptionButton = False
        Me.rgRptAssignments.Text = "Assignments"
        '
        'rgRptPredictive
        '
        Me.rgRptPredictive.ItemLinks.Add(Me.rbRptPredictive)
        Me.rgRptPredictive.Name = "rgRptPredictive"
        Me.rgRptPredictive.ShowCaptionButton = False
        Me.rgRptPredictive.Text = "Predictive"
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.pnlShortcuts})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'pnlShortcuts
        '
        Me.pnlShortcuts.Controls.Add(Me.DockPanel1_Container)
        Me.pnlShortcuts.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.pnlShortcuts.ID = New System.Guid("9af70deb-7672-4a24-89f0-69953d26c669")
        Me.pnlShortcuts.Location = New System.Drawing.Point(0, 145)
        Me.pnlShortcuts.Name = "pnlShortcuts"
        Me.pnlShortcuts.Options.ShowCloseButton = False
        Me.pnlShortcuts.OriginalSize = New System.Drawing.Size(240, 200)
        Me.pnlShortcuts.Size = New System.Drawing.Size(240, 505)
        Me.pnlShortcuts.Text = "Shortcuts"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.NavBarControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 25)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(232, 476)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.barShortcuts
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.barShortcuts})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.nbPreviewIssue, Me.nbProductionCounts, Me.nbMasterReport, Me.nbSortOpen})
        Me.NavBarControl1.LargeImages = Me.largeImages
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 232
        Me.NavBarControl1.Size = New System.Drawing.Size(232, 476)
        Me.NavBarControl1.SmallImages = Me.mediumImages
        Me.NavBarControl1.TabIndex = 1
        Me.NavBarControl1.Text = "NavBarControl1"
        '
        'barShortcuts
        '
        Me.barShortcuts.Caption = "Shortcuts"
        Me.barShortcuts.Expanded = True
        Me.barShortcuts.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbPreviewIssue), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbProductionCounts), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbMasterReport), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbSortOpen)})
        Me.barShortcuts.LargeImageIndex = 31
        Me.barShortcuts.Name = "barShortcuts"
        '
        'nbPreviewIssue
        '
        Me.nbPreviewIssue.Caption = "Print Preview Issue"
        Me.nbPreviewIssue.Hint = "Print preview of selected issue"
        Me.nbPreviewIssue.Name = "nbPreviewIssue"
        Me.nbPreviewIssue.SmallImageIndex = 0
        '
        'nbProductionCounts
        '
        Me.nbProductionCounts.Caption = "Enter Production Counts"
        Me.nbProductionCounts.Hint = "Record production numbers"
        Me.nbProductionCounts.Name = "nbProductionCounts"
        Me.nbProductionCounts.SmallImageIndex = 2
        '
        'nbMasterReport
        '
        Me.nbMasterReport.Caption = "Master Summary Report"
        Me.nbMasterReport.Hint = "Opens the report wizard"
        Me.nbMasterReport.Name = "nbMasterReport"
        Me.nbMasterReport.SmallImageIndex = 1
        '
        'nbSortOpen
        '
        Me.nbSortOpen.Caption = "View Open Issues"
        Me.nbSortOpen.Hint = "Filter the database by open issues"
        Me.nbSortOpen.Name = "nbSortOpen"
        Me.nbSortOpen.SmallImageIndex = 3
        '
        'TabControl
        '
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(240, 145)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedTabPage = Me.tabLookup
        Me.TabControl.Size = New System.Drawing.Size(1019, 505)
        Me.TabControl.TabIndex = 5
        Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabLookup, Me.tabDetails, Me.tabOpenIssue})
        '
        'tabLookup
        '
        Me.tabLookup.Controls.Add(Me.ckShowGrouping)
        Me.tabLookup.Controls.Add(Me.ckFilterRow)
        Me.tabLookup.Controls.Add(Me.memoReading)
        Me.tabLookup.Controls.Add(Me.btnRefresh)
        Me.tabLookup.Controls.Add(Me.cboViewOptions)
        Me.tabLookup.Controls.Add(Me.LabelControl2)
        Me.tabLookup.Controls.Add(Me.gridLookup)
        Me.tabLookup.Name = "tabLookup"
        Me.tabLookup.Size = New System.Drawing.Size(1013, 477)
        Me.tabLookup.Text = "Lookup"
        '
        'ckShowGrouping
        '
        Me.ckShowGrouping.EditValue = True
        Me.ckShowGrouping.Location = New System.Drawing.Point(632, 13)
        Me.ckShowGrouping.MenuManager = Me.RibbonControl1
        Me.ckShowGrouping.Name = "ckShowGrouping"
        Me.ckShowGrouping.Properties.Caption = "Show Grouping"
        Me.ckShowGrouping.Size = New System.Drawing.Size(107, 15)
        Me.ckShowGrouping.TabIndex = 8
        '
        'ckFilterRow
        '
        Me.ckFilterRow.EditValue = True
        Me.ckFilterRow.Location = New System.Drawing.Point(469, 13)
        Me.ckFilterRow.MenuManager = Me.RibbonControl1
        Me.ckFilterRow.Name = "ckFilterRow"
        Me.ckFilterRow.Properties.Caption = "Show Filter Row"
        Me.ckFilterRow.Size = New System.Drawing.Size(112, 15)
        Me.ckFilterRow.TabIndex = 7
        '
        'memoReading
        '
        Me.memoReading.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.memoReading.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "IssueDetails", True))
        Me.memoReading.Location = New System.Drawing.Point(0, 435)
        Me.memoReading.MenuManager = Me.RibbonControl1
        Me.memoReading.Name = "memoReading"
        Me.memoReading.Properties.ReadOnly = True
        Me.memoReading.Size = New System.Drawing.Size(1006, 40)
        Me.memoReading.TabIndex = 6
        Me.memoReading.UseOptimizedRendering = True
        '
        'btnRefresh
        '
        Me.btnRefresh.Location = New System.Drawing.Point(252, 15)
        Me.btnRefresh.Name = "btnRefresh"
        Me.btnRefresh.Size = New System.Drawing.Size(99, 17)
        ToolTipTitleItem25.Text = "Refresh"
        ToolTipItem25.LeftIndent = 6
        ToolTipItem25.Text = "Filters the database by the View Options selection"
        SuperToolTip25.Items.Add(ToolTipTitleItem25)
        SuperToolTip25.Items.Add(ToolTipItem25)
        Me.btnRefresh.SuperTip = SuperToolTip25
        Me.btnRefresh.TabIndex = 5
        Me.btnRefresh.Text = "Refresh"
        '
        'cboViewOptions
        '
        Me.cboViewOptions.EditValue = "Last 30 Days"
        Me.cboViewOptions.Location = New System.Drawing.Point(98, 12)
        Me.cboViewOptions.MenuManager = Me.RibbonControl1
        Me.cboViewOptions.Name = "cboViewOptions"
        Me.cboViewOptions.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboViewOptions.Properties.Items.AddRange(New Object() {"Last 30 Days", "Last 90 Days", "All Open Issues"})
        Me.cboViewOptions.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboViewOptions.Size = New System.Drawing.Size(123, 20)
        Me.cboViewOptions.TabIndex = 4
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(14, 15)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl2.TabIndex = 3
        Me.LabelControl2.Text = "View Options"
        '
        'gridLookup
        '
        Me.gridLookup.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.gridLookup.DataSource = Me.bsIssues
        Me.gridLookup.Location = New System.Drawing.Point(0, 42)
        Me.gridLookup.MainView = Me.GridView1
        Me.gridLookup.MenuManager = Me.RibbonControl1
        Me.gridLookup.Name = "gridLookup"
        Me.gridLookup.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBox1})
        Me.gridLookup.Size = New System.Drawing.Size(1009, 391)
        Me.gridLookup.TabIndex = 0
        Me.gridLookup.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAssetRef, Me.colIssueID, Me.colIssueType, Me.colDate, Me.colTime, Me.colReportedBy, Me.colCrew, Me.colDownTime, Me.colLine, Me.colAssetName, Me.colAssetID, Me.colIssue, Me.colClassification, Me.colStatus, Me.colContactName, Me.colContactPhone, Me.colContactEMail, Me.colIssueDetails, Me.colManager, Me.colAssignedTo, Me.colEmployID, Me.colDateResolved, Me.colCompletionNotes, Me.colIsCompleted, Me.colEMailed, Me.colHasWO, Me.colWorkID, Me.colSavedHistory, Me.colReference})
        Me.GridView1.GridControl = Me.gridLookup
        Me.GridView1.Images = Me.smallImages
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        '
        'colAssetRef
        '
        Me.colAssetRef.Caption = "Asset Reference"
        Me.colAssetRef.FieldName = "AssetRef"
        Me.colAssetRef.Name = "colAssetRef"
        Me.colAssetRef.OptionsColumn.AllowEdit = False
        Me.colAssetRef.Visible = True
        Me.colAssetRef.VisibleIndex = 8
        '
        'colIssueID
        '
        Me.colIssueID.FieldName = "IssueID"
        Me.colIssueID.Name = "colIssueID"
        Me.colIssueID.OptionsColumn.AllowEdit = False
        '
        'colIssueType
        '
        Me.colIssueType.FieldName = "IssueType"
        Me.colIssueType.Name = "colIssueType"
        Me.colIssueType.OptionsColumn.AllowEdit = False
        '
        'colDate
        '
        Me.colDate.FieldName = "IssueDate"
        Me.colDate.Name = "colDate"
        Me.colDate.OptionsColumn.AllowEdit = False
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 3
        Me.colDate.Width = 78
        '
        'colTime
        '
        Me.colTime.Caption = "Issue Time"
        Me.colTime.FieldName = "TxTime"
        Me.colTime.Name = "colTime"
        Me.colTime.OptionsColumn.AllowEdit = False
        Me.colTime.Visible = True
        Me.colTime.VisibleIndex = 4
        Me.colTime.Width = 78
        '
        'colReportedBy
        '
        Me.colReportedBy.FieldName = "ReportedBy"
        Me.colReportedBy.Name = "colReportedBy"
        Me.colReportedBy.OptionsColumn.AllowEdit = False
        Me.colReportedBy.Visible = True
        Me.colReportedBy.VisibleIndex = 5
        Me.colReportedBy.Width = 138
        '
        'colCrew
        '
        Me.colCrew.FieldName = "Crew"
        Me.colCrew.Name = "colCrew"
        Me.colCrew.OptionsColumn.AllowEdit = False
        '
        'colDownTime
        '
        Me.colDownTime.FieldName = "DownTime"
        Me.colDownTime.Name = "colDownTime"
        Me.colDownTime.OptionsColumn.AllowEdit = False
        '
        'colLine
        '
        Me.colLine.FieldName = "Line"
        Me.colLine.Name = "colLine"
        Me.colLine.OptionsColumn.AllowEdit = False
        Me.colLine.Visible = True
        Me.colLine.VisibleIndex = 6
        Me.colLine.Width = 131
        '
        'colAssetName
        '
        Me.colAssetName.FieldName = "AssetName"
        Me.colAssetName.Name = "colAssetName"
        Me.colAssetName.OptionsColumn.AllowEdit = False
        Me.colAssetName.Visible = True
        Me.colAssetName.VisibleIndex = 7
        Me.colAssetName.Width = 131
        '
        'colAssetID
        '
        Me.colAssetID.FieldName = "AssetID"
        Me.colAssetID.Name = "colAssetID"
        Me.colAssetID.OptionsColumn.AllowEdit = False
        '
        'colIssue
        '
        Me.colIssue.FieldName = "Issue"
        Me.colIssue.Name = "colIssue"
        Me.colIssue.OptionsColumn.AllowEdit = False
        Me.colIssue.Visible = True
        Me.colIssue.VisibleIndex = 9
        Me.colIssue.Width = 118
        '
        'colClassification
        '
        Me.colClassification.FieldName = "Classification"
        Me.colClassification.Name = "colClassification"
        Me.colClassification.OptionsColumn.AllowEdit = False
        Me.colClassification.Visible = True
        Me.colClassification.VisibleIndex = 10
        Me.colClassification.Width = 176
        '
        'colStatus
        '
        Me.colStatus.ColumnEdit = Me.RepositoryItemImageComboBox1
        Me.colStatus.FieldName = "Status"
        Me.colStatus.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.colStatus.ImageIndex = 13
        Me.colStatus.Name = "colStatus"
        Me.colStatus.OptionsColumn.AllowEdit = False
        Me.colStatus.OptionsColumn.AllowSize = False
        Me.colStatus.OptionsColumn.FixedWidth = True
        Me.colStatus.Visible = True
        Me.colStatus.VisibleIndex = 0
        Me.colStatus.Width = 37
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemImageComboBox1.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Issue Resolved", "Issue Resolved", 8), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Information Only", "Information Only", 9), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Needs Attention", "Needs Attention", 10), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(">>URGENT ISSUE<<", ">>URGENT ISSUE<<", 11)})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        Me.RepositoryItemImageComboBox1.SmallImages = Me.smallImages
        '
        'colContactName
        '
        Me.colContactName.FieldName = "ContactName"
        Me.colContactName.Name = "colContactName"
        Me.colContactName.OptionsColumn.AllowEdit = False
        '
        'colContactPhone
        '
        Me.colContactPhone.FieldName = "ContactPhone"
        Me.colContactPhone.Name = "colContactPhone"
        Me.colContactPhone.OptionsColumn.AllowEdit = False
        '
        'colContactEMail
        '
        Me.colContactEMail.FieldName = "ContactEMail"
        Me.colContactEMail.Name = "colContactEMail"
        Me.colContactEMail.OptionsColumn.AllowEdit = False
        '
        'colIssueDetails
        '
        Me.colIssueDetails.FieldName = "IssueDetails"
        Me.colIssueDetails.Name = "colIssueDetails"
        Me.colIssueDetails.OptionsColumn.AllowEdit = False
        '
        'colManager
        '
        Me.colManager.FieldName = "Manager"
        Me.colManager.Name = "colManager"
        Me.colManager.OptionsColumn.AllowEdit = False
        '
        'colAssignedTo
        '
        Me.colAssignedTo.FieldName = "AssignedTo"
        Me.colAssignedTo.Name = "colAssignedTo"
        Me.colAssignedTo.OptionsColumn.AllowEdit = False
        '
        'colEmployID
        '
        Me.colEmployID.FieldName = "EmployID"
        Me.colEmployID.Name = "colEmployID"
        Me.colEmployID.OptionsColumn.AllowEdit = False
        '
        'colDateResolved
        '
        Me.colDateResolved.FieldName = "DateResolved"
        Me.colDateResolved.Name = "colDateResolved"
        Me.colDateResolved.OptionsColumn.AllowEdit = False
        '
        'colCompletionNotes
        '
        Me.colCompletionNotes.FieldName = "CompletionNotes"
        Me.colCompletionNotes.Name = "colCompletionNotes"
        Me.colCompletionNotes.OptionsColumn.AllowEdit = False
        '
        'colIsCompleted
        '
        Me.colIsCompleted.FieldName = "IsCompleted"
        Me.colIsCompleted.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.colIsCompleted.ImageIndex = 12
        Me.colIsCompleted.Name = "colIsCompleted"
        Me.colIsCompleted.OptionsColumn.AllowEdit = False
        Me.colIsCompleted.OptionsColumn.ShowCaption = False
        Me.colIsCompleted.Visible = True
        Me.colIsCompleted.VisibleIndex = 1
        Me.colIsCompleted.Width = 35
        '
        'colEMailed
        '
        Me.colEMailed.FieldName = "EMailed"
        Me.colEMailed.Name = "colEMailed"
        Me.colEMailed.OptionsColumn.AllowEdit = False
        '
        'colHasWO
        '
        Me.colHasWO.FieldName = "HasWO"
        Me.colHasWO.Name = "colHasWO"
        Me.colHasWO.OptionsColumn.AllowEdit = False
        '
        'colWorkID
        '
        Me.colWorkID.FieldName = "WorkID"
        Me.colWorkID.Name = "colWorkID"
        Me.colWorkID.OptionsColumn.AllowEdit = False
        '
        'colSavedHistory
        '
        Me.colSavedHistory.FieldName = "SavedHistory"
        Me.colSavedHistory.Name = "colSavedHistory"
        Me.colSavedHistory.OptionsColumn.AllowEdit = False
        '
        'colReference
        '
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.OptionsColumn.AllowEdit = False
        Me.colReference.Visible = True
        Me.colReference.VisibleIndex = 2
        Me.colReference.Width = 69
        '
        'tabDetails
        '
        Me.tabDetails.Controls.Add(Me.LayoutControl1)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Size = New System.Drawing.Size(1013, 477)
        Me.tabDetails.Text = "Details"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.txtAssetRef)
        Me.LayoutControl1.Controls.Add(Me.btnEditDetails)
        Me.LayoutControl1.Controls.Add(Me.btnContact)
        Me.LayoutControl1.Controls.Add(Me.txtPhone)
        Me.LayoutControl1.Controls.Add(Me.txtContactName)
        Me.LayoutControl1.Controls.Add(Me.btnClassification)
        Me.LayoutControl1.Controls.Add(Me.btnIssue)
        Me.LayoutControl1.Controls.Add(Me.btnCrew)
        Me.LayoutControl1.Controls.Add(Me.btnAsset)
        Me.LayoutControl1.Controls.Add(Me.btnLine)
        Me.LayoutControl1.Controls.Add(Me.txtAsset)
        Me.LayoutControl1.Controls.Add(Me.btnReportedBy)
        Me.LayoutControl1.Controls.Add(Me.txtReportedBy)
        Me.LayoutControl1.Controls.Add(Me.dateIssue)
        Me.LayoutControl1.Controls.Add(Me.memoDetails)
        Me.LayoutControl1.Controls.Add(Me.txtReference)
        Me.LayoutControl1.Controls.Add(Me.spinMinutes)
        Me.LayoutControl1.Controls.Add(Me.spinHours)
        Me.LayoutControl1.Controls.Add(Me.cboStatus)
        Me.LayoutControl1.Controls.Add(Me.cboLine)
        Me.LayoutControl1.Controls.Add(Me.cboIssue)
        Me.LayoutControl1.Controls.Add(Me.cboClass)
        Me.LayoutControl1.Controls.Add(Me.cboCrew)
        Me.LayoutControl1.Controls.Add(Me.txtEMail)
        Me.LayoutControl1.Controls.Add(Me.timeIssue)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1013, 477)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'txtAssetRef
        '
        Me.txtAssetRef.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "AssetRef", True))
        Me.txtAssetRef.Location = New System.Drawing.Point(304, 279)
        Me.txtAssetRef.MenuManager = Me.RibbonControl1
        Me.txtAssetRef.Name = "txtAssetRef"
        Me.txtAssetRef.Properties.MaxLength = 20
        Me.txtAssetRef.Properties.ReadOnly = True
        Me.txtAssetRef.Size = New System.Drawing.Size(85, 20)
        Me.txtAssetRef.StyleController = Me.LayoutControl1
        Me.txtAssetRef.TabIndex = 28
        '
        'btnEditDetails
        '
        Me.btnEditDetails.Location = New System.Drawing.Point(887, 431)
        Me.btnEditDetails.Name = "btnEditDetails"
        Me.btnEditDetails.Size = New System.Drawing.Size(102, 22)
        Me.btnEditDetails.StyleController = Me.LayoutControl1
        Me.btnEditDetails.TabIndex = 27
        Me.btnEditDetails.Text = "Edit Details"
        '
        'btnContact
        '
        Me.btnContact.Location = New System.Drawing.Point(848, 67)
        Me.btnContact.Name = "btnContact"
        Me.btnContact.Size = New System.Drawing.Size(141, 22)
        Me.btnContact.StyleController = Me.LayoutControl1
        ToolTipTitleItem26.Text = "Select Contact"
        ToolTipItem26.LeftIndent = 6
        ToolTipItem26.Text = "Select an employee from the database"
        SuperToolTip26.Items.Add(ToolTipTitleItem26)
        SuperToolTip26.Items.Add(ToolTipItem26)
        Me.btnContact.SuperTip = SuperToolTip26
        Me.btnContact.TabIndex = 26
        Me.btnContact.Text = "Select Contact"
        '
        'txtPhone
        '
        Me.txtPhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "ContactPhone", True))
        Me.txtPhone.Location = New System.Drawing.Point(838, 43)
        Me.txtPhone.MenuManager = Me.RibbonControl1
        Me.txtPhone.Name = "txtPhone"
        Me.txtPhone.Size = New System.Drawing.Size(151, 20)
        Me.txtPhone.StyleController = Me.LayoutControl1
        Me.txtPhone.TabIndex = 24
        '
        'txtContactName
        '
        Me.txtContactName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "ContactName", True))
        Me.txtContactName.Location = New System.Drawing.Point(564, 43)
        Me.txtContactName.MenuManager = Me.RibbonControl1
        Me.txtContactName.Name = "txtContactName"
        Me.txtContactName.Size = New System.Drawing.Size(184, 20)
        Me.txtContactName.StyleController = Me.LayoutControl1
        Me.txtContactName.TabIndex = 23
        '
        'btnClassification
        '
        Me.btnClassification.Location = New System.Drawing.Point(393, 331)
        Me.btnClassification.Name = "btnClassification"
        Me.btnClassification.Size = New System.Drawing.Size(57, 22)
        Me.btnClassification.StyleController = Me.LayoutControl1
        ToolTipTitleItem27.Text = "Select Classification"
        ToolTipItem27.LeftIndent = 6
        ToolTipItem27.Text = "Select an assignment from a list"
        SuperToolTip27.Items.Add(ToolTipTitleItem27)
        SuperToolTip27.Items.Add(ToolTipItem27)
        Me.btnClassification.SuperTip = SuperToolTip27
        Me.btnClassification.TabIndex = 22
        Me.btnClassification.Text = "Manage"
        '
        'btnIssue
        '
        Me.btnIssue.Location = New System.Drawing.Point(394, 305)
        Me.btnIssue.Name = "btnIssue"
        Me.btnIssue.Size = New System.Drawing.Size(56, 22)
        Me.btnIssue.StyleController = Me.LayoutControl1
        ToolTipTitleItem28.Text = "Select Problem or Issue"
        ToolTipItem28.LeftIndent = 6
        ToolTipItem28.Text = "Select an assignment from a list"
        SuperToolTip28.Items.Add(ToolTipTitleItem28)
        SuperToolTip28.Items.Add(ToolTipItem28)
        Me.btnIssue.SuperTip = SuperToolTip28
        Me.btnIssue.TabIndex = 21
        Me.btnIssue.Text = "Manage"
        '
        'btnCrew
        '
        Me.btnCrew.Location = New System.Drawing.Point(392, 117)
        Me.btnCrew.Name = "btnCrew"
        Me.btnCrew.Size = New System.Drawing.Size(58, 22)
        Me.btnCrew.StyleController = Me.LayoutControl1
        ToolTipTitleItem29.Text = "Select Shift or Crew"
        ToolTipItem29.LeftIndent = 6
        ToolTipItem29.Text = "Select an assignment from a list"
        SuperToolTip29.Items.Add(ToolTipTitleItem29)
        SuperToolTip29.Items.Add(ToolTipItem29)
        Me.btnCrew.SuperTip = SuperToolTip29
        Me.btnCrew.TabIndex = 19
        Me.btnCrew.Text = "Select"
        '
        'btnAsset
        '
        Me.btnAsset.Location = New System.Drawing.Point(393, 279)
        Me.btnAsset.Name = "btnAsset"
        Me.btnAsset.Size = New System.Drawing.Size(57, 22)
        Me.btnAsset.StyleController = Me.LayoutControl1
        ToolTipTitleItem30.Text = "Select Asset"
        ToolTipItem30.LeftIndent = 6
        ToolTipItem30.Text = "Select an asset from the database"
        SuperToolTip30.Items.Add(ToolTipTitleItem30)
        SuperToolTip30.Items.Add(ToolTipItem30)
        Me.btnAsset.SuperTip = SuperToolTip30
        Me.btnAsset.TabIndex = 18
        Me.btnAsset.Text = "Select"
        '
        'btnLine
        '
        Me.btnLine.Location = New System.Drawing.Point(394, 253)
        Me.btnLine.Name = "btnLine"
        Me.btnLine.Size = New System.Drawing.Size(56, 22)
        Me.btnLine.StyleController = Me.LayoutControl1
        ToolTipTitleItem31.Text = "Select Line or Location"
        ToolTipItem31.LeftIndent = 6
        ToolTipItem31.Text = "Select an assignment from a list"
        SuperToolTip31.Items.Add(ToolTipTitleItem31)
        SuperToolTip31.Items.Add(ToolTipItem31)
        Me.btnLine.SuperTip = SuperToolTip31
        Me.btnLine.TabIndex = 17
        Me.btnLine.Text = "Manage"
        '
        'txtAsset
        '
        Me.txtAsset.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "AssetName", True))
        Me.txtAsset.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsIssues, "AssetID", True))
        Me.txtAsset.Location = New System.Drawing.Point(110, 279)
        Me.txtAsset.MenuManager = Me.RibbonControl1
        Me.txtAsset.Name = "txtAsset"
        Me.txtAsset.Properties.ReadOnly = True
        Me.txtAsset.Size = New System.Drawing.Size(190, 20)
        Me.txtAsset.StyleController = Me.LayoutControl1
        Me.txtAsset.TabIndex = 12
        '
        'btnReportedBy
        '
        Me.btnReportedBy.Location = New System.Drawing.Point(392, 91)
        Me.btnReportedBy.Name = "btnReportedBy"
        Me.btnReportedBy.Size = New System.Drawing.Size(58, 22)
        Me.btnReportedBy.StyleController = Me.LayoutControl1
        ToolTipTitleItem32.Text = "Reported By"
        ToolTipItem32.LeftIndent = 6
        ToolTipItem32.Text = "Select an employee from the database"
        SuperToolTip32.Items.Add(ToolTipTitleItem32)
        SuperToolTip32.Items.Add(ToolTipItem32)
        Me.btnReportedBy.SuperTip = SuperToolTip32
        Me.btnReportedBy.TabIndex = 11
        Me.btnReportedBy.Text = "Select"
        '
        'txtReportedBy
        '
        Me.txtReportedBy.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "ReportedBy", True))
        Me.txtReportedBy.Location = New System.Drawing.Point(110, 91)
        Me.txtReportedBy.MenuManager = Me.RibbonControl1
        Me.txtReportedBy.Name = "txtReportedBy"
        Me.txtReportedBy.Size = New System.Drawing.Size(278, 20)
        Me.txtReportedBy.StyleController = Me.LayoutControl1
        Me.txtReportedBy.TabIndex = 10
        '
        'dateIssue
        '
        Me.dateIssue.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsIssues, "IssueDate", True))
        Me.dateIssue.EditValue = Nothing
        Me.dateIssue.Location = New System.Drawing.Point(110, 67)
        Me.dateIssue.MenuManager = Me.RibbonControl1
        Me.dateIssue.Name = "dateIssue"
        Me.dateIssue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateIssue.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateIssue.Size = New System.Drawing.Size(136, 20)
        Me.dateIssue.StyleController = Me.LayoutControl1
        Me.dateIssue.TabIndex = 6
        '
        'memoDetails
        '
        Me.memoDetails.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "IssueDetails", True))
        Me.memoDetails.Location = New System.Drawing.Point(478, 136)
        Me.memoDetails.MenuManager = Me.RibbonControl1
        Me.memoDetails.Name = "memoDetails"
        Me.memoDetails.Size = New System.Drawing.Size(511, 291)
        Me.memoDetails.StyleController = Me.LayoutControl1
        ToolTipTitleItem33.Text = "Reported Issue Details"
        ToolTipItem33.LeftIndent = 6
        ToolTipItem33.Text = "Record detailed  information about the current issue"
        SuperToolTip33.Items.Add(ToolTipTitleItem33)
        SuperToolTip33.Items.Add(ToolTipItem33)
        Me.memoDetails.SuperTip = SuperToolTip33
        Me.memoDetails.TabIndex = 5
        Me.memoDetails.UseOptimizedRendering = True
        '
        'txtReference
        '
        Me.txtReference.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "Reference", True))
        Me.txtReference.Location = New System.Drawing.Point(110, 43)
        Me.txtReference.MenuManager = Me.RibbonControl1
        Me.txtReference.Name = "txtReference"
        Me.txtReference.Properties.ReadOnly = True
        Me.txtReference.Size = New System.Drawing.Size(135, 20)
        Me.txtReference.StyleController = Me.LayoutControl1
        Me.txtReference.TabIndex = 4
        '
        'spinMinutes
        '
        Me.spinMinutes.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsIssues, "DownTime", True))
        Me.spinMinutes.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinMinutes.Location = New System.Drawing.Point(276, 186)
        Me.spinMinutes.MenuManager = Me.RibbonControl1
        Me.spinMinutes.Name = "spinMinutes"
        Me.spinMinutes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinMinutes.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.spinMinutes.Properties.IsFloatValue = False
        Me.spinMinutes.Properties.Mask.EditMask = "N00"
        Me.spinMinutes.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.spinMinutes.Properties.MaxValue = New Decimal(New Integer() {59, 0, 0, 0})
        Me.spinMinutes.Size = New System.Drawing.Size(75, 20)
        Me.spinMinutes.StyleController = Me.LayoutControl1
        Me.spinMinutes.TabIndex = 9
        '
        'spinHours
        '
        Me.spinHours.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinHours.Location = New System.Drawing.Point(110, 186)
        Me.spinHours.MenuManager = Me.RibbonControl1
        Me.spinHours.Name = "spinHours"
        Me.spinHours.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinHours.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.[Default]
        Me.spinHours.Properties.IsFloatValue = False
        Me.spinHours.Properties.Mask.EditMask = "N00"
        Me.spinHours.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.spinHours.Properties.MaxValue = New Decimal(New Integer() {5000, 0, 0, 0})
        Me.spinHours.Size = New System.Drawing.Size(76, 20)
        Me.spinHours.StyleController = Me.LayoutControl1
        Me.spinHours.TabIndex = 8
        '
        'cboStatus
        '
        Me.cboStatus.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "Status", True))
        Me.cboStatus.Location = New System.Drawing.Point(110, 357)
        Me.cboStatus.MenuManager = Me.RibbonControl1
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStatus.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Issue Resolved", "Issue Resolved", 8), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Information Only", "Information Only", 9), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Needs Attention", "Needs Attention", 10), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(">>URGENT ISSUE<<", ">>URGENT ISSUE<<", 11)})
        Me.cboStatus.Properties.SmallImages = Me.smallImages
        Me.cboStatus.Size = New System.Drawing.Size(162, 20)
        Me.cboStatus.StyleController = Me.LayoutControl1
        ToolTipTitleItem34.Text = "Issue Status"
        ToolTipItem34.LeftIndent = 6
        ToolTipItem34.Text = "Assigns the issue a status indicator"
        SuperToolTip34.Items.Add(ToolTipTitleItem34)
        SuperToolTip34.Items.Add(ToolTipItem34)
        Me.cboStatus.SuperTip = SuperToolTip34
        Me.cboStatus.TabIndex = 15
        '
        'cboLine
        '
        Me.cboLine.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "Line", True))
        Me.cboLine.Location = New System.Drawing.Point(110, 253)
        Me.cboLine.MenuManager = Me.RibbonControl1
        Me.cboLine.Name = "cboLine"
        Me.cboLine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboLine.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboLine.Size = New System.Drawing.Size(280, 20)
        Me.cboLine.StyleController = Me.LayoutControl1
        Me.cboLine.TabIndex = 16
        '
        'cboIssue
        '
        Me.cboIssue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "Issue", True))
        Me.cboIssue.Location = New System.Drawing.Point(110, 305)
        Me.cboIssue.MenuManager = Me.RibbonControl1
        Me.cboIssue.Name = "cboIssue"
        Me.cboIssue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboIssue.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboIssue.Size = New System.Drawing.Size(280, 20)
        Me.cboIssue.StyleController = Me.LayoutControl1
        Me.cboIssue.TabIndex = 13
        '
        'cboClass
        '
        Me.cboClass.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "Classification", True))
        Me.cboClass.Location = New System.Drawing.Point(110, 331)
        Me.cboClass.MenuManager = Me.RibbonControl1
        Me.cboClass.Name = "cboClass"
        Me.cboClass.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboClass.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboClass.Size = New System.Drawing.Size(279, 20)
        Me.cboClass.StyleController = Me.LayoutControl1
        Me.cboClass.TabIndex = 20
        '
        'cboCrew
        '
        Me.cboCrew.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "Crew", True))
        Me.cboCrew.Location = New System.Drawing.Point(110, 117)
        Me.cboCrew.MenuManager = Me.RibbonControl1
        Me.cboCrew.Name = "cboCrew"
        Me.cboCrew.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCrew.Size = New System.Drawing.Size(134, 20)
        Me.cboCrew.StyleController = Me.LayoutControl1
        Me.cboCrew.TabIndex = 14
        '
        'txtEMail
        '
        Me.txtEMail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "ContactEMail", True))
        Me.txtEMail.Location = New System.Drawing.Point(564, 67)
        Me.txtEMail.MenuManager = Me.RibbonControl1
        Me.txtEMail.Name = "txtEMail"
        Me.txtEMail.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtEMail.Size = New System.Drawing.Size(280, 20)
        Me.txtEMail.StyleController = Me.LayoutControl1
        Me.txtEMail.TabIndex = 25
        '
        'timeIssue
        '
        Me.timeIssue.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsIssues, "TxTime", True))
        Me.timeIssue.EditValue = New Date(2015, 8, 13, 0, 0, 0, 0)
        Me.timeIssue.Location = New System.Drawing.Point(336, 67)
        Me.timeIssue.MenuManager = Me.RibbonControl1
        Me.timeIssue.Name = "timeIssue"
        Me.timeIssue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.timeIssue.Properties.EditFormat.FormatString = "d"
        Me.timeIssue.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.timeIssue.Properties.EditValueChangedFiringMode = DevExpress.XtraEditors.Controls.EditValueChangedFiringMode.Buffered
        Me.timeIssue.Properties.MaxLength = 10
        Me.timeIssue.Size = New System.Drawing.Size(114, 20)
        Me.timeIssue.StyleController = Me.LayoutControl1
        Me.timeIssue.TabIndex = 7
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup2, Me.LayoutControlGroup3, Me.groupDownTime, Me.groupIssue, Me.groupContact})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1013, 477)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "Reporting Information"
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblReference, Me.lblDateIssue, Me.lblIssueTime, Me.lblReportedBy, Me.LayoutControlItem1, Me.lblCrew, Me.LayoutControlItem4, Me.EmptySpaceItem1, Me.EmptySpaceItem3})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(454, 143)
        Me.LayoutControlGroup2.Text = "Reporting Information"
        '
        'lblReference
        '
        Me.lblReference.Control = Me.txtReference
        Me.lblReference.CustomizationFormText = "Reference"
        Me.lblReference.Location = New System.Drawing.Point(0, 0)
        Me.lblReference.Name = "lblReference"
        Me.lblReference.Size = New System.Drawing.Size(225, 24)
        Me.lblReference.Text = "Reference"
        Me.lblReference.TextSize = New System.Drawing.Size(83, 13)
        '
        'lblDateIssue
        '
        Me.lblDateIssue.Control = Me.dateIssue
        Me.lblDateIssue.CustomizationFormText = "Date of Issue"
        Me.lblDateIssue.Location = New System.Drawing.Point(0, 24)
        Me.lblDateIssue.Name = "lblDateIssue"
        Me.lblDateIssue.Size = New System.Drawing.Size(226, 24)
        Me.lblDateIssue.Text = "Date of Issue"
        Me.lblDateIssue.TextSize = New System.Drawing.Size(83, 13)
        '
        'lblIssueTime
        '
        Me.lblIssueTime.Control = Me.timeIssue
        Me.lblIssueTime.CustomizationFormText = "Time of Issue"
        Me.lblIssueTime.Location = New System.Drawing.Point(226, 24)
        Me.lblIssueTime.Name = "lblIssueTime"
        Me.lblIssueTime.Size = New System.Drawing.Size(204, 24)
        Me.lblIssueTime.Text = "Time of Issue"
        Me.lblIssueTime.TextSize = New System.Drawing.Size(83, 13)
        '
        'lblReportedBy
        '
        Me.lblReportedBy.Control = Me.txtReportedBy
        Me.lblReportedBy.CustomizationFormText = "Reported By"
        Me.lblReportedBy.Location = New System.Drawing.Point(0, 48)
        Me.lblReportedBy.Name = "lblReportedBy"
        Me.lblReportedBy.Size = New System.Drawing.Size(368, 26)
        Me.lblReportedBy.Text = "Reported By"
        Me.lblReportedBy.TextSize = New System.Drawing.Size(83, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btnReportedBy
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(368, 48)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(62, 26)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'lblCrew
        '
        Me.lblCrew.Control = Me.cboCrew
        Me.lblCrew.CustomizationFormText = "Shift or Crew"
        Me.lblCrew.Location = New System.Drawing.Point(0, 74)
        Me.lblCrew.Name = "lblCrew"
        Me.lblCrew.Size = New System.Drawing.Size(224, 26)
        Me.lblCrew.Text = "Shift or Crew"
        Me.lblCrew.TextSize = New System.Drawing.Size(83, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnCrew
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(368, 74)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(62, 26)
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(224, 74)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(144, 26)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(225, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(205, 24)
        Me.EmptySpaceItem3.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "Reported Issue Details"
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblMemoDetails, Me.LayoutControlItem8, Me.EmptySpaceItem5})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(454, 93)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(539, 364)
        Me.LayoutControlGroup3.Text = "Reported Issue Details"
        '
        'lblMemoDetails
        '
        Me.lblMemoDetails.Control = Me.memoDetails
        Me.lblMemoDetails.CustomizationFormText = "lblMemoDetails"
        Me.lblMemoDetails.Location = New System.Drawing.Point(0, 0)
        Me.lblMemoDetails.Name = "lblMemoDetails"
        Me.lblMemoDetails.Size = New System.Drawing.Size(515, 295)
        Me.lblMemoDetails.Text = "lblMemoDetails"
        Me.lblMemoDetails.TextSize = New System.Drawing.Size(0, 0)
        Me.lblMemoDetails.TextToControlDistance = 0
        Me.lblMemoDetails.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnEditDetails
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem8"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(409, 295)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(106, 26)
        Me.LayoutControlItem8.Text = "LayoutControlItem8"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextToControlDistance = 0
        Me.LayoutControlItem8.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.CustomizationFormText = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(0, 295)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(409, 26)
        Me.EmptySpaceItem5.Text = "EmptySpaceItem5"
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'groupDownTime
        '
        Me.groupDownTime.CustomizationFormText = "Down Time Recording"
        Me.groupDownTime.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblDownHours, Me.lblTimeMinutes, Me.EmptySpaceItem4})
        Me.groupDownTime.Location = New System.Drawing.Point(0, 143)
        Me.groupDownTime.Name = "groupDownTime"
        Me.groupDownTime.Size = New System.Drawing.Size(454, 67)
        Me.groupDownTime.Text = "Down Time Recording"
        '
        'lblDownHours
        '
        Me.lblDownHours.Control = Me.spinHours
        Me.lblDownHours.CustomizationFormText = "Down Time Hours"
        Me.lblDownHours.Location = New System.Drawing.Point(0, 0)
        Me.lblDownHours.Name = "lblDownHours"
        Me.lblDownHours.Size = New System.Drawing.Size(166, 24)
        Me.lblDownHours.Text = "Down Time Hours"
        Me.lblDownHours.TextSize = New System.Drawing.Size(83, 13)
        '
        'lblTimeMinutes
        '
        Me.lblTimeMinutes.Control = Me.spinMinutes
        Me.lblTimeMinutes.CustomizationFormText = "Time Minutes"
        Me.lblTimeMinutes.Location = New System.Drawing.Point(166, 0)
        Me.lblTimeMinutes.Name = "lblTimeMinutes"
        Me.lblTimeMinutes.Size = New System.Drawing.Size(165, 24)
        Me.lblTimeMinutes.Text = "Time Minutes"
        Me.lblTimeMinutes.TextSize = New System.Drawing.Size(83, 13)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(331, 0)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(99, 24)
        Me.EmptySpaceItem4.Text = "EmptySpaceItem4"
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'groupIssue
        '
        Me.groupIssue.CustomizationFormText = "LayoutControlGroup4"
        Me.groupIssue.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblAsset, Me.lblProblem, Me.lblStatus, Me.lblSystem, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.lblClass, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.EmptySpaceItem2, Me.LayoutControlItem9})
        Me.groupIssue.Location = New System.Drawing.Point(0, 210)
        Me.groupIssue.Name = "groupIssue"
        Me.groupIssue.Size = New System.Drawing.Size(454, 247)
        Me.groupIssue.Text = "Issue Specifics"
        '
        'lblAsset
        '
        Me.lblAsset.Control = Me.txtAsset
        Me.lblAsset.CustomizationFormText = "Asset"
        Me.lblAsset.Location = New System.Drawing.Point(0, 26)
        Me.lblAsset.Name = "lblAsset"
        Me.lblAsset.Size = New System.Drawing.Size(280, 26)
        Me.lblAsset.Text = "Asset"
        Me.lblAsset.TextSize = New System.Drawing.Size(83, 13)
        '
        'lblProblem
        '
        Me.lblProblem.Control = Me.cboIssue
        Me.lblProblem.CustomizationFormText = "Problem - Issue"
        Me.lblProblem.Location = New System.Drawing.Point(0, 52)
        Me.lblProblem.Name = "lblProblem"
        Me.lblProblem.Size = New System.Drawing.Size(370, 26)
        Me.lblProblem.Text = "Problem - Issue"
        Me.lblProblem.TextSize = New System.Drawing.Size(83, 13)
        '
        'lblStatus
        '
        Me.lblStatus.Control = Me.cboStatus
        Me.lblStatus.CustomizationFormText = "Status"
        Me.lblStatus.Location = New System.Drawing.Point(0, 104)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(252, 100)
        Me.lblStatus.Text = "Priority"
        Me.lblStatus.TextSize = New System.Drawing.Size(83, 13)
        '
        'lblSystem
        '
        Me.lblSystem.Control = Me.cboLine
        Me.lblSystem.CustomizationFormText = "Line or Location"
        Me.lblSystem.Location = New System.Drawing.Point(0, 0)
        Me.lblSystem.Name = "lblSystem"
        Me.lblSystem.Size = New System.Drawing.Size(370, 26)
        Me.lblSystem.Text = "Line or Location"
        Me.lblSystem.TextSize = New System.Drawing.Size(83, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnLine
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(370, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(60, 26)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnAsset
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(369, 26)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(61, 26)
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'lblClass
        '
        Me.lblClass.Control = Me.cboClass
        Me.lblClass.CustomizationFormText = "Classification"
        Me.lblClass.Location = New System.Drawing.Point(0, 78)
        Me.lblClass.Name = "lblClass"
        Me.lblClass.Size = New System.Drawing.Size(369, 26)
        Me.lblClass.Text = "Classification"
        Me.lblClass.TextSize = New System.Drawing.Size(83, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnIssue
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(370, 52)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(60, 26)
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btnClassification
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(369, 78)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(61, 26)
        Me.LayoutControlItem6.Text = "LayoutControlItem6"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextToControlDistance = 0
        Me.LayoutControlItem6.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(252, 104)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(178, 100)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.txtAssetRef
        Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(280, 26)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(89, 26)
        Me.LayoutControlItem9.Text = "LayoutControlItem9"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextToControlDistance = 0
        Me.LayoutControlItem9.TextVisible = False
        '
        'groupContact
        '
        Me.groupContact.CustomizationFormText = "Contact Information"
        Me.groupContact.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblContactName, Me.lblPhone, Me.lblEMail, Me.LayoutControlItem7})
        Me.groupContact.Location = New System.Drawing.Point(454, 0)
        Me.groupContact.Name = "groupContact"
        Me.groupContact.Size = New System.Drawing.Size(539, 93)
        Me.groupContact.Text = "Contact Information"
        '
        'lblContactName
        '
        Me.lblContactName.Control = Me.txtContactName
        Me.lblContactName.CustomizationFormText = "Contact Name"
        Me.lblContactName.Location = New System.Drawing.Point(0, 0)
        Me.lblContactName.Name = "lblContactName"
        Me.lblContactName.Size = New System.Drawing.Size(274, 24)
        Me.lblContactName.Text = "Contact Name"
        Me.lblContactName.TextSize = New System.Drawing.Size(83, 13)
        '
        'lblPhone
        '
        Me.lblPhone.Control = Me.txtPhone
        Me.lblPhone.CustomizationFormText = "Phone"
        Me.lblPhone.Location = New System.Drawing.Point(274, 0)
        Me.lblPhone.Name = "lblPhone"
        Me.lblPhone.Size = New System.Drawing.Size(241, 24)
        Me.lblPhone.Text = "Phone"
        Me.lblPhone.TextSize = New System.Drawing.Size(83, 13)
        '
        'lblEMail
        '
        Me.lblEMail.Control = Me.txtEMail
        Me.lblEMail.CustomizationFormText = "E-Mail"
        Me.lblEMail.Location = New System.Drawing.Point(0, 24)
        Me.lblEMail.Name = "lblEMail"
        Me.lblEMail.Size = New System.Drawing.Size(370, 26)
        Me.lblEMail.Text = "E-Mail"
        Me.lblEMail.TextSize = New System.Drawing.Size(83, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btnContact
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(370, 24)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(145, 26)
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'tabOpenIssue
        '
        Me.tabOpenIssue.Controls.Add(Me.btnEditCompletion)
        Me.tabOpenIssue.Controls.Add(Me.GroupControl2)
        Me.tabOpenIssue.Controls.Add(Me.groupCompletionDetails)
        Me.tabOpenIssue.Controls.Add(Me.groupAssignments)
        Me.tabOpenIssue.Controls.Add(Me.Label1)
        Me.tabOpenIssue.Name = "tabOpenIssue"
        Me.tabOpenIssue.Size = New System.Drawing.Size(1013, 477)
        Me.tabOpenIssue.Text = "Open Issue"
        '
        'btnEditCompletion
        '
        Me.btnEditCompletion.Location = New System.Drawing.Point(44, 409)
        Me.btnEditCompletion.Name = "btnEditCompletion"
        Me.btnEditCompletion.Size = New System.Drawing.Size(96, 23)
        Me.btnEditCompletion.TabIndex = 4
        Me.btnEditCompletion.Text = "Edit Completion"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.btnSaveHistory)
        Me.GroupControl2.Controls.Add(Me.btnIssueParts)
        Me.GroupControl2.Controls.Add(Me.btnWorkAssignment)
        Me.GroupControl2.Controls.Add(Me.btnCreateWO)
        Me.GroupControl2.Location = New System.Drawing.Point(529, 69)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(331, 336)
        Me.GroupControl2.TabIndex = 3
        Me.GroupControl2.Text = "Options"
        '
        'btnSaveHistory
        '
        Me.btnSaveHistory.ImageIndex = 2
        Me.btnSaveHistory.ImageList = Me.largeImages
        Me.btnSaveHistory.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnSaveHistory.Location = New System.Drawing.Point(93, 255)
        Me.btnSaveHistory.Name = "btnSaveHistory"
        Me.btnSaveHistory.Size = New System.Drawing.Size(155, 69)
        ToolTipTitleItem35.Text = "Save to Asset History"
        ToolTipItem35.LeftIndent = 6
        ToolTipItem35.Text = "Saves information about the issue to Asset's History Log"
        SuperToolTip35.Items.Add(ToolTipTitleItem35)
        SuperToolTip35.Items.Add(ToolTipItem35)
        Me.btnSaveHistory.SuperTip = SuperToolTip35
        Me.btnSaveHistory.TabIndex = 3
        Me.btnSaveHistory.Text = "Save to Asset History"
        '
        'btnIssueParts
        '
        Me.btnIssueParts.ImageIndex = 5
        Me.btnIssueParts.ImageList = Me.largeImages
        Me.btnIssueParts.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnIssueParts.Location = New System.Drawing.Point(93, 180)
        Me.btnIssueParts.Name = "btnIssueParts"
        Me.btnIssueParts.Size = New System.Drawing.Size(155, 69)
        ToolTipTitleItem36.Text = "Track Part Usage"
        ToolTipItem36.LeftIndent = 6
        ToolTipItem36.Text = "Record parts used on the current issue"
        SuperToolTip36.Items.Add(ToolTipTitleItem36)
        SuperToolTip36.Items.Add(ToolTipItem36)
        Me.btnIssueParts.SuperTip = SuperToolTip36
        Me.btnIssueParts.TabIndex = 2
        Me.btnIssueParts.Text = "Track Parts Usage"
        '
        'btnWorkAssignment
        '
        Me.btnWorkAssignment.ImageIndex = 1
        Me.btnWorkAssignment.ImageList = Me.largeImages
        Me.btnWorkAssignment.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnWorkAssignment.Location = New System.Drawing.Point(93, 107)
        Me.btnWorkAssignment.Name = "btnWorkAssignment"
        Me.btnWorkAssignment.Size = New System.Drawing.Size(155, 67)
        ToolTipTitleItem37.Text = "Work Assignment"
        ToolTipItem37.LeftIndent = 6
        ToolTipItem37.Text = "Create a work assignmemt from the selected issue"
        SuperToolTip37.Items.Add(ToolTipTitleItem37)
        SuperToolTip37.Items.Add(ToolTipItem37)
        Me.btnWorkAssignment.SuperTip = SuperToolTip37
        Me.btnWorkAssignment.TabIndex = 1
        Me.btnWorkAssignment.Text = "Work Assignment"
        '
        'btnCreateWO
        '
        Me.btnCreateWO.ImageIndex = 3
        Me.btnCreateWO.ImageList = Me.largeImages
        Me.btnCreateWO.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnCreateWO.Location = New System.Drawing.Point(93, 34)
        Me.btnCreateWO.Name = "btnCreateWO"
        Me.btnCreateWO.Size = New System.Drawing.Size(155, 66)
        ToolTipTitleItem38.Text = "Create Work Order"
        ToolTipItem38.LeftIndent = 6
        ToolTipItem38.Text = "Create a work order from the selected issue"
        SuperToolTip38.Items.Add(ToolTipTitleItem38)
        SuperToolTip38.Items.Add(ToolTipItem38)
        Me.btnCreateWO.SuperTip = SuperToolTip38
        Me.btnCreateWO.TabIndex = 0
        Me.btnCreateWO.Text = "Create Work Order"
        '
        'groupCompletionDetails
        '
        Me.groupCompletionDetails.Controls.Add(Me.memoCompletion)
        Me.groupCompletionDetails.Location = New System.Drawing.Point(42, 224)
        Me.groupCompletionDetails.Name = "groupCompletionDetails"
        Me.groupCompletionDetails.Size = New System.Drawing.Size(443, 181)
        Me.groupCompletionDetails.TabIndex = 2
        Me.groupCompletionDetails.Text = "Completion Details"
        '
        'memoCompletion
        '
        Me.memoCompletion.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "CompletionNotes", True))
        Me.memoCompletion.Dock = System.Windows.Forms.DockStyle.Fill
        Me.memoCompletion.Location = New System.Drawing.Point(2, 21)
        Me.memoCompletion.MenuManager = Me.RibbonControl1
        Me.memoCompletion.Name = "memoCompletion"
        Me.memoCompletion.Size = New System.Drawing.Size(439, 158)
        Me.memoCompletion.TabIndex = 0
        Me.memoCompletion.UseOptimizedRendering = True
        '
        'groupAssignments
        '
        Me.groupAssignments.Controls.Add(Me.ckNoticeSent)
        Me.groupAssignments.Controls.Add(Me.ckCompleted)
        Me.groupAssignments.Controls.Add(Me.dateResolved)
        Me.groupAssignments.Controls.Add(Me.lblDateResolved)
        Me.groupAssignments.Controls.Add(Me.btnAssignment)
        Me.groupAssignments.Controls.Add(Me.txtAssignment)
        Me.groupAssignments.Controls.Add(Me.LabelControl1)
        Me.groupAssignments.Controls.Add(Me.btnManager)
        Me.groupAssignments.Controls.Add(Me.txtManager)
        Me.groupAssignments.Controls.Add(Me.lblManager)
        Me.groupAssignments.Location = New System.Drawing.Point(42, 69)
        Me.groupAssignments.Name = "groupAssignments"
        Me.groupAssignments.Size = New System.Drawing.Size(443, 149)
        Me.groupAssignments.TabIndex = 1
        Me.groupAssignments.Text = "Assignments - Resolved"
        '
        'ckNoticeSent
        '
        Me.ckNoticeSent.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsIssues, "EMailed", True))
        Me.ckNoticeSent.Location = New System.Drawing.Point(24, 124)
        Me.ckNoticeSent.MenuManager = Me.RibbonControl1
        Me.ckNoticeSent.Name = "ckNoticeSent"
        Me.ckNoticeSent.Properties.Caption = "New Open Issue Notice Sent"
        Me.ckNoticeSent.Size = New System.Drawing.Size(197, 15)
        Me.ckNoticeSent.TabIndex = 9
        '
        'ckCompleted
        '
        Me.ckCompleted.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsIssues, "IsCompleted", True))
        Me.ckCompleted.Location = New System.Drawing.Point(237, 100)
        Me.ckCompleted.MenuManager = Me.RibbonControl1
        Me.ckCompleted.Name = "ckCompleted"
        Me.ckCompleted.Properties.Caption = "Completed"
        Me.ckCompleted.Size = New System.Drawing.Size(75, 15)
        Me.ckCompleted.TabIndex = 8
        '
        'dateResolved
        '
        Me.dateResolved.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsIssues, "DateResolved", True))
        Me.dateResolved.EditValue = Nothing
        Me.dateResolved.Location = New System.Drawing.Point(117, 98)
        Me.dateResolved.MenuManager = Me.RibbonControl1
        Me.dateResolved.Name = "dateResolved"
        Me.dateResolved.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateResolved.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateResolved.Size = New System.Drawing.Size(104, 20)
        Me.dateResolved.TabIndex = 7
        '
        'lblDateResolved
        '
        Me.lblDateResolved.Location = New System.Drawing.Point(24, 98)
        Me.lblDateResolved.Name = "lblDateResolved"
        Me.lblDateResolved.Size = New System.Drawing.Size(74, 13)
        Me.lblDateResolved.TabIndex = 6
        Me.lblDateResolved.Text = "Date Resolved:"
        '
        'btnAssignment
        '
        Me.btnAssignment.Location = New System.Drawing.Point(338, 68)
        Me.btnAssignment.Name = "btnAssignment"
        Me.btnAssignment.Size = New System.Drawing.Size(75, 23)
        ToolTipTitleItem39.Text = "Select Assigned To"
        ToolTipItem39.LeftIndent = 6
        ToolTipItem39.Text = "Select an employee from the database"
        SuperToolTip39.Items.Add(ToolTipTitleItem39)
        SuperToolTip39.Items.Add(ToolTipItem39)
        Me.btnAssignment.SuperTip = SuperToolTip39
        Me.btnAssignment.TabIndex = 5
        Me.btnAssignment.Text = "Select"
        '
        'txtAssignment
        '
        Me.txtAssignment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "AssignedTo", True))
        Me.txtAssignment.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsIssues, "EmployID", True))
        Me.txtAssignment.Location = New System.Drawing.Point(117, 68)
        Me.txtAssignment.MenuManager = Me.RibbonControl1
        Me.txtAssignment.Name = "txtAssignment"
        Me.txtAssignment.Properties.ReadOnly = True
        Me.txtAssignment.Size = New System.Drawing.Size(195, 20)
        Me.txtAssignment.TabIndex = 4
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(24, 68)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl1.TabIndex = 3
        Me.LabelControl1.Text = "Assigned To:"
        '
        'btnManager
        '
        Me.btnManager.Location = New System.Drawing.Point(338, 39)
        Me.btnManager.Name = "btnManager"
        Me.btnManager.Size = New System.Drawing.Size(75, 23)
        ToolTipTitleItem40.Text = "Select Manager"
        ToolTipItem40.LeftIndent = 6
        ToolTipItem40.Text = "Select an employee from the database"
        SuperToolTip40.Items.Add(ToolTipTitleItem40)
        SuperToolTip40.Items.Add(ToolTipItem40)
        Me.btnManager.SuperTip = SuperToolTip40
        Me.btnManager.TabIndex = 2
        Me.btnManager.Text = "Select"
        '
        'txtManager
        '
        Me.txtManager.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "Manager", True))
        Me.txtManager.Location = New System.Drawing.Point(117, 39)
        Me.txtManager.MenuManager = Me.RibbonControl1
        Me.txtManager.Name = "txtManager"
        Me.txtManager.Properties.ReadOnly = True
        Me.txtManager.Size = New System.Drawing.Size(195, 20)
        Me.txtManager.TabIndex = 1
        '
        'lblManager
        '
        Me.lblManager.Location = New System.Drawing.Point(24, 39)
        Me.lblManager.Name = "lblManager"
        Me.lblManager.Size = New System.Drawing.Size(46, 13)
        Me.lblManager.TabIndex = 0
        Me.lblManager.Text = "Manager:"
        '
        'Label1
        '
        Me.Label1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(38, 25)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(757, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "This Section Is To Be Filled Out By The Adminstrator Or Person Assigned To The Op" & _
            "en Issue"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'frmMainIssues
        '
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.[False]
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1259, 682)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.pnlShortcuts)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMainIssues"
        Me.Ribbon = Me.RibbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Issues Tracking"
        CType(Me.bsIssues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationMenu2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlShortcuts.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.tabLookup.ResumeLayout(False)
        Me.tabLookup.PerformLayout()
        CType(Me.ckShowGrouping.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckFilterRow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoReading.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboViewOptions.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDetails.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtAssetRef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContactName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAsset.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReportedBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateIssue.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateIssue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoDetails.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReference.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinMinutes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinHours.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboLine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboIssue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboClass.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCrew.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEMail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.timeIssue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblReference, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDateIssue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblIssueTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblReportedBy, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCrew, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblMemoDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupDownTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDownHours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTimeMinutes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupIssue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAsset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProblem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSystem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblClass, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblContactName, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEMail, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabOpenIssue.ResumeLayout(False)
        Me.tabOpenIssue.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.groupCompletionDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupCompletionDetails.ResumeLayout(False)
        CType(Me.memoCompletion.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupAssignments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupAssignments.ResumeLayout(False)
        Me.groupAssignments.PerformLayout()
        CType(Me.ckNoticeSent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckCompleted.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateResolved.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateResolved.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAssignment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtManager.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
