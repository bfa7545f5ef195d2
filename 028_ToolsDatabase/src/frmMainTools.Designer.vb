Partial Class frmMainTools
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()

        ' 	Create splash screen manager
        Dim splash = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(SplashScreen1), True, True)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainTools))
        Me.lblSerialNumber = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtSerialNumber = New DevExpress.XtraEditors.TextEdit()
        Me.bsTools = New System.Windows.Forms.BindingSource()
        Me.MCMainDataSet = New Tools_Database.MCMainDataSet()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu()
        Me.rmPrintOptions = New DevExpress.XtraBars.BarSubItem()
        Me.rbPrintRecord = New DevExpress.XtraBars.BarButtonItem()
        Me.rbQuickPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPrintPreview = New DevExpress.XtraBars.BarButtonItem()
        Me.rmSpecialFields = New DevExpress.XtraBars.BarSubItem()
        Me.rbSpecialCurrent = New DevExpress.XtraBars.BarButtonItem()
        Me.rbSpecialLists = New DevExpress.XtraBars.BarButtonItem()
        Me.rmGridOptions = New DevExpress.XtraBars.BarSubItem()
        Me.rbGridPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGridSave = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGridReset = New DevExpress.XtraBars.BarButtonItem()
        Me.rbExitModule = New DevExpress.XtraBars.BarButtonItem()
        Me.smallImages = New System.Windows.Forms.ImageList()
        Me.rbDBMoveFirst = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMovePrevious = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMoveNext = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMoveLast = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBAddNew = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBPostChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBCancelChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.lblRecordxOFx = New DevExpress.XtraBars.BarStaticItem()
        Me.lblCurrentRecord = New DevExpress.XtraBars.BarStaticItem()
        Me.rbCheckOut = New DevExpress.XtraBars.BarButtonItem()
        Me.rbToolNotes = New DevExpress.XtraBars.BarButtonItem()
        Me.rbFilterCheckedOut = New DevExpress.XtraBars.BarButtonItem()
        Me.rvFilterPastDue = New DevExpress.XtraBars.BarButtonItem()
        Me.rbFilterAll = New DevExpress.XtraBars.BarButtonItem()
        Me.rbInspectAdd = New DevExpress.XtraBars.BarButtonItem()
        Me.rbInspectEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.rbInspectDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.rbInspectDeleteRange = New DevExpress.XtraBars.BarButtonItem()
        Me.rbHistoryDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.rbHistoryDeleteRange = New DevExpress.XtraBars.BarButtonItem()
        Me.rbHistoryEdit = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRptCheckedOut = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRptOverDue = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRptAllAvailable = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRptAllTools = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRptFutureInspections = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPrintHistory = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPrintInspectLog = New DevExpress.XtraBars.BarButtonItem()
        Me.rbAddNew = New DevExpress.XtraBars.BarButtonItem()
        Me.rbSaveChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.rbFind = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPrintBarcode = New DevExpress.XtraBars.BarButtonItem()
        Me.rmHelp = New DevExpress.XtraBars.BarSubItem()
        Me.rbModuleHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.rbBrowseHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.rbMassInspect = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.largeImages = New System.Windows.Forms.ImageList()
        Me.pageHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgRecords = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgCurrent = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgPrintOptions = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgFilters = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgData = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgFind = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgExit = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pageHistory = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgHistoryEdit = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgHistoryRemove = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgPrintHistory = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pageInspections = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgInspectRecords = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgInspectRemove = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgPrintInspectLog = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pageReports = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgRptCheckedOut = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgRptGeneral = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgInspections = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgBarcodes = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnSaveBarcode = New DevExpress.XtraEditors.SimpleButton()
        Me.btnInsertReference = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBarcodeDesigner = New DevExpress.XtraEditors.SimpleButton()
        Me.txtBarcodeText = New DevExpress.XtraEditors.TextEdit()
        Me.picBarCode = New System.Windows.Forms.PictureBox()
        Me.ckSelected = New DevExpress.XtraEditors.CheckEdit()
        Me.txtUser8 = New DevExpress.XtraEditors.ButtonEdit()
        Me.bsSpecial = New System.Windows.Forms.BindingSource()
        Me.txtUser7 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtUser6 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtUser5 = New DevExpress.XtraEditors.ButtonEdit()
        Me.dataSpecial = New DevExpress.XtraEditors.DataNavigator()
        Me.gridSpecial = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUniqueID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParentUID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModuleNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnAutoReference = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCheckReference = New DevExpress.XtraEditors.SimpleButton()
        Me.btnModel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnManufacturer = New DevExpress.XtraEditors.SimpleButton()
        Me.btnBuilding = New DevExpress.XtraEditors.SimpleButton()
        Me.btnStorage = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClassification = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLocation = New DevExpress.XtraEditors.SimpleButton()
        Me.dateInspection = New DevExpress.XtraEditors.DateEdit()
        Me.btnCheckout = New DevExpress.XtraEditors.SimpleButton()
        Me.ckAvailable = New DevExpress.XtraEditors.CheckEdit()
        Me.txtCheckoutReference = New DevExpress.XtraEditors.TextEdit()
        Me.txtCheckoutName = New DevExpress.XtraEditors.TextEdit()
        Me.calcPurchasePrice = New DevExpress.XtraEditors.CalcEdit()
        Me.txtAssetNumber = New DevExpress.XtraEditors.TextEdit()
        Me.picTool = New DevExpress.XtraEditors.PictureEdit()
        Me.txtDescription = New DevExpress.XtraEditors.TextEdit()
        Me.txtReference = New DevExpress.XtraEditors.TextEdit()
        Me.txtDateReturned = New DevExpress.XtraEditors.DateEdit()
        Me.txtDateCheckedOut = New DevExpress.XtraEditors.DateEdit()
        Me.txtDueDate = New DevExpress.XtraEditors.DateEdit()
        Me.cboClassification = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboLocation = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboStorageLocation = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboBuilding = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboManufacturer = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboModelNo = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtUser1 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtUser2 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtUser3 = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtUser4 = New DevExpress.XtraEditors.ButtonEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.groupGeneral = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblReference = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblToolDescription = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblLocation = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblStorageLocation = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBuilding = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblManufacturer = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPurchasePrice = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblClassification = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblNextInspection = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtModel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lblAssetNumber = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.groupToolPicture = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblToolPicture = New DevExpress.XtraLayout.LayoutControlItem()
        Me.TabbedControlGroup1 = New DevExpress.XtraLayout.TabbedControlGroup()
        Me.groupCheckout = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblCheckoutName = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblCheckoutReference = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblCheckedOut = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDueDate = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDateReturned = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblUser1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblBarcodeText = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem9 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem10 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.tabDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.taCheckout = New Tools_Database.MCMainDataSetTableAdapters.CheckoutTableAdapter()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUniqueID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colToolID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmployID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmployName1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateOut1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateIn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCondition = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComments = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gridCheckout = New DevExpress.XtraGrid.GridControl()
        Me.bsCheckout = New System.Windows.Forms.BindingSource()
        Me.tabInspections = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.bsToolInspect = New System.Windows.Forms.BindingSource()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colInspectID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colToolID2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInspector = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComments1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.taTools = New Tools_Database.MCMainDataSetTableAdapters.ToolsTableAdapter()
        Me.taToolInspect = New Tools_Database.MCMainDataSetTableAdapters.ToolInspectTableAdapter()
        Me.tabHistory = New DevExpress.XtraTab.XtraTabPage()
        Me.tabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.tabLookup = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.txtBarcodeFind = New DevExpress.XtraEditors.TextEdit()
        Me.btnBarCode = New DevExpress.XtraEditors.SimpleButton()
        Me.ckShowGrouping = New DevExpress.XtraEditors.CheckEdit()
        Me.ckFilterRow = New DevExpress.XtraEditors.CheckEdit()
        Me.gridLookup = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colToolID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBuilding = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSerial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAsset = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colManufacturer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmployName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmployID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateOut = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateIn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsAvailable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPicture = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCondition1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNextInspect = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDueDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBarcodeText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBarcode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserTitle1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserTitle2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserTitle3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserTitle4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserField1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserField2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserField3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserField4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSelected = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassification = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStorage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLastInspect = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmployRef = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscontinued = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.nbGroupShortcuts = New DevExpress.XtraNavBar.NavBarGroup()
        Me.nbCheckInOut = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbPrintPreview = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbDefaultFilter = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbCheckoutHistory = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbToolInspection = New DevExpress.XtraNavBar.NavBarItem()
        Me.mediumImages = New System.Windows.Forms.ImageList()
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel()
        Me.taSpecial = New Tools_Database.MCMainDataSetTableAdapters.SpecialTableAdapter()
        Me.SaveDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        CType(Me.lblSerialNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSerialNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTools, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtBarcodeText.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBarCode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckSelected.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSpecial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridSpecial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateInspection.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateInspection.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckAvailable.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheckoutReference.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCheckoutName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcPurchasePrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAssetNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picTool.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReference.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDateReturned.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDateReturned.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDateCheckedOut.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDateCheckedOut.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDueDate.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDueDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboClassification.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboLocation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStorageLocation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboBuilding.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboManufacturer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboModelNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupGeneral, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblReference, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblToolDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblStorageLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBuilding, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblManufacturer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPurchasePrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblClassification, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNextInspection, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtModel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAssetNumber, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupToolPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblToolPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupCheckout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCheckoutName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCheckoutReference, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCheckedOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDueDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDateReturned, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBarcodeText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDetails.SuspendLayout()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridCheckout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCheckout, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabInspections.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsToolInspect, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabHistory.SuspendLayout()
        CType(Me.tabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabControl.SuspendLayout()
        Me.tabLookup.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.txtBarcodeFind.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckShowGrouping.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckFilterRow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'lblSerialNumber
        '
        Me.lblSerialNumber.Control = Me.txtSerialNumber
        Me.lblSerialNumber.CustomizationFormText = "Serial Number"
        Me.lblSerialNumber.Location = New System.Drawing.Point(0, 154)
        Me.lblSerialNumber.Name = "lblSerialNumber"
        Me.lblSerialNumber.Size = New System.Drawing.Size(292, 24)
        Me.lblSerialNumber.Text = "Serial Number"
        Me.lblSerialNumber.TextSize = New System.Drawing.Size(88, 13)
        '
        'txtSerialNumber
        '
        Me.txtSerialNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTools, "Serial", True))
        Me.txtSerialNumber.Location = New System.Drawing.Point(115, 197)
        Me.txtSerialNumber.MenuManager = Me.RibbonControl1
        Me.txtSerialNumber.Name = "txtSerialNumber"
        Me.txtSerialNumber.Size = New System.Drawing.Size(197, 20)
        Me.txtSerialNumber.StyleController = Me.LayoutControl1
        Me.txtSerialNumber.TabIndex = 10
        '
        'bsTools
        '
        Me.bsTools.DataMember = "Tools"
        Me.bsTools.DataSource = Me.MCMainDataSet
        '
        'MCMainDataSet
        '
        Me.MCMainDataSet.DataSetName = "MCMainDataSet"
        Me.MCMainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ApplicationButtonDropDownControl = Me.ApplicationMenu1
        Me.RibbonControl1.ApplicationButtonText = "File"
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.smallImages
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.rbDBMoveFirst, Me.rbDBMovePrevious, Me.rbDBMoveNext, Me.rbDBMoveLast, Me.rbDBAddNew, Me.rbDBDelete, Me.rbDBPostChanges, Me.rbDBCancelChanges, Me.lblRecordxOFx, Me.lblCurrentRecord, Me.rbCheckOut, Me.rbToolNotes, Me.rbFilterCheckedOut, Me.rvFilterPastDue, Me.rbFilterAll, Me.rbInspectAdd, Me.rbInspectEdit, Me.rbInspectDelete, Me.rbInspectDeleteRange, Me.rbHistoryDelete, Me.rbHistoryDeleteRange, Me.rbHistoryEdit, Me.rmPrintOptions, Me.rbPrintRecord, Me.rbQuickPrint, Me.rbPrintPreview, Me.rbRptCheckedOut, Me.rbRptOverDue, Me.rbRptAllAvailable, Me.rbRptAllTools, Me.rbRptFutureInspections, Me.rbPrintHistory, Me.rbPrintInspectLog, Me.rbAddNew, Me.rbSaveChanges, Me.rbFind, Me.rbExitModule, Me.rmSpecialFields, Me.rbSpecialCurrent, Me.rbSpecialLists, Me.rbPrintBarcode, Me.rmGridOptions, Me.rbGridPrint, Me.rbGridSave, Me.rbGridReset, Me.rmHelp, Me.rbModuleHelp, Me.rbBrowseHelp, Me.rbMassInspect, Me.rbRefresh})
        Me.RibbonControl1.LargeImages = Me.largeImages
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 6
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.PageHeaderItemLinks.Add(Me.rmHelp)
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.pageHome, Me.pageHistory, Me.pageInspections, Me.pageReports})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[True]
        Me.RibbonControl1.Size = New System.Drawing.Size(1251, 145)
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
        'ApplicationMenu1
        '
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmPrintOptions, True)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmSpecialFields, True)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmGridOptions, True)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rbExitModule, True)
        Me.ApplicationMenu1.Name = "ApplicationMenu1"
        Me.ApplicationMenu1.Ribbon = Me.RibbonControl1
        '
        'rmPrintOptions
        '
        Me.rmPrintOptions.Caption = "Print Options"
        Me.rmPrintOptions.Description = "Provides various print options"
        Me.rmPrintOptions.Id = 24
        Me.rmPrintOptions.LargeImageIndex = 10
        Me.rmPrintOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintRecord), New DevExpress.XtraBars.LinkPersistInfo(Me.rbQuickPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintPreview)})
        Me.rmPrintOptions.Name = "rmPrintOptions"
        '
        'rbPrintRecord
        '
        Me.rbPrintRecord.Caption = "Print Record"
        Me.rbPrintRecord.Description = "Allows you to select a printer, copies, etc prior to printing"
        Me.rbPrintRecord.Id = 25
        Me.rbPrintRecord.LargeImageIndex = 13
        Me.rbPrintRecord.Name = "rbPrintRecord"
        '
        'rbQuickPrint
        '
        Me.rbQuickPrint.Caption = "Quick Print"
        Me.rbQuickPrint.Description = "Sends the document directly to the default printer"
        Me.rbQuickPrint.Id = 26
        Me.rbQuickPrint.LargeImageIndex = 12
        Me.rbQuickPrint.Name = "rbQuickPrint"
        '
        'rbPrintPreview
        '
        Me.rbPrintPreview.Caption = "Print Preview"
        Me.rbPrintPreview.Description = "Preview a the document prior to printing"
        Me.rbPrintPreview.Id = 27
        Me.rbPrintPreview.LargeImageIndex = 11
        Me.rbPrintPreview.Name = "rbPrintPreview"
        '
        'rmSpecialFields
        '
        Me.rmSpecialFields.Caption = "Manage Special Fields"
        Me.rmSpecialFields.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmSpecialFields.Description = "Manage User Defined Fields"
        Me.rmSpecialFields.Id = 39
        Me.rmSpecialFields.LargeImageIndex = 26
        Me.rmSpecialFields.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbSpecialCurrent), New DevExpress.XtraBars.LinkPersistInfo(Me.rbSpecialLists)})
        Me.rmSpecialFields.Name = "rmSpecialFields"
        '
        'rbSpecialCurrent
        '
        Me.rbSpecialCurrent.Caption = "Manage Selected Fields"
        Me.rbSpecialCurrent.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbSpecialCurrent.Description = "Manage the Selected Special Fields Titles"
        Me.rbSpecialCurrent.Id = 40
        Me.rbSpecialCurrent.LargeImageIndex = 27
        Me.rbSpecialCurrent.Name = "rbSpecialCurrent"
        '
        'rbSpecialLists
        '
        Me.rbSpecialLists.Caption = "Manage Special Lists"
        Me.rbSpecialLists.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbSpecialLists.Description = "Manage Special Fields Lists"
        Me.rbSpecialLists.Id = 41
        Me.rbSpecialLists.LargeImageIndex = 28
        Me.rbSpecialLists.Name = "rbSpecialLists"
        '
        'rmGridOptions
        '
        Me.rmGridOptions.Caption = "Main Grid Options"
        Me.rmGridOptions.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmGridOptions.Description = "Allows you to save the current layout and print the grid"
        Me.rmGridOptions.Id = 43
        Me.rmGridOptions.ImageIndex = 12
        Me.rmGridOptions.LargeImageIndex = 30
        Me.rmGridOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridSave), New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridReset)})
        Me.rmGridOptions.Name = "rmGridOptions"
        '
        'rbGridPrint
        '
        Me.rbGridPrint.Caption = "Print Lookup Grid"
        Me.rbGridPrint.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbGridPrint.Description = "Provides a print preview of the current lookup grid"
        Me.rbGridPrint.Id = 44
        Me.rbGridPrint.ImageIndex = 13
        Me.rbGridPrint.LargeImageIndex = 31
        Me.rbGridPrint.Name = "rbGridPrint"
        '
        'rbGridSave
        '
        Me.rbGridSave.Caption = "Save Grid Layout"
        Me.rbGridSave.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbGridSave.Description = "Saves the current grid layout to be reopened on next load"
        Me.rbGridSave.Id = 45
        Me.rbGridSave.ImageIndex = 11
        Me.rbGridSave.LargeImageIndex = 32
        Me.rbGridSave.Name = "rbGridSave"
        '
        'rbGridReset
        '
        Me.rbGridReset.Caption = "Reset Grid Layout"
        Me.rbGridReset.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbGridReset.Description = "Resets the lookup grid to default settings"
        Me.rbGridReset.Id = 46
        Me.rbGridReset.ImageIndex = 10
        Me.rbGridReset.LargeImageIndex = 33
        Me.rbGridReset.Name = "rbGridReset"
        '
        'rbExitModule
        '
        Me.rbExitModule.Caption = "Exit Module"
        Me.rbExitModule.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbExitModule.Description = "Close and Exit Module"
        Me.rbExitModule.Id = 38
        Me.rbExitModule.ImageIndex = 8
        Me.rbExitModule.LargeImageIndex = 9
        Me.rbExitModule.Name = "rbExitModule"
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
        Me.smallImages.Images.SetKeyName(8, "Close 16h.png")
        Me.smallImages.Images.SetKeyName(9, "Barcode scanning16h.png")
        Me.smallImages.Images.SetKeyName(10, "table_reset16h.png")
        Me.smallImages.Images.SetKeyName(11, "table_save16h.png")
        Me.smallImages.Images.SetKeyName(12, "tableOptions16h.png")
        Me.smallImages.Images.SetKeyName(13, "tablePrint16h.png")
        Me.smallImages.Images.SetKeyName(14, "_Help_16h.png")
        Me.smallImages.Images.SetKeyName(15, "_Help16h.png")
        '
        'rbDBMoveFirst
        '
        Me.rbDBMoveFirst.Caption = "Move First"
        Me.rbDBMoveFirst.Id = 1
        Me.rbDBMoveFirst.ImageIndex = 2
        Me.rbDBMoveFirst.Name = "rbDBMoveFirst"
        '
        'rbDBMovePrevious
        '
        Me.rbDBMovePrevious.Caption = "Move Previous"
        Me.rbDBMovePrevious.Id = 2
        Me.rbDBMovePrevious.ImageIndex = 7
        Me.rbDBMovePrevious.Name = "rbDBMovePrevious"
        '
        'rbDBMoveNext
        '
        Me.rbDBMoveNext.Caption = "Move Next"
        Me.rbDBMoveNext.Id = 3
        Me.rbDBMoveNext.ImageIndex = 5
        Me.rbDBMoveNext.Name = "rbDBMoveNext"
        '
        'rbDBMoveLast
        '
        Me.rbDBMoveLast.Caption = "Move Last"
        Me.rbDBMoveLast.Id = 4
        Me.rbDBMoveLast.ImageIndex = 4
        Me.rbDBMoveLast.Name = "rbDBMoveLast"
        '
        'rbDBAddNew
        '
        Me.rbDBAddNew.Caption = "Add New"
        Me.rbDBAddNew.Id = 5
        Me.rbDBAddNew.ImageIndex = 3
        Me.rbDBAddNew.Name = "rbDBAddNew"
        '
        'rbDBDelete
        '
        Me.rbDBDelete.Caption = "Delete Record"
        Me.rbDBDelete.Id = 6
        Me.rbDBDelete.ImageIndex = 1
        Me.rbDBDelete.Name = "rbDBDelete"
        '
        'rbDBPostChanges
        '
        Me.rbDBPostChanges.Caption = "Save Changes"
        Me.rbDBPostChanges.Id = 7
        Me.rbDBPostChanges.ImageIndex = 6
        Me.rbDBPostChanges.Name = "rbDBPostChanges"
        '
        'rbDBCancelChanges
        '
        Me.rbDBCancelChanges.Caption = "Cancel Changes"
        Me.rbDBCancelChanges.Id = 8
        Me.rbDBCancelChanges.ImageIndex = 0
        Me.rbDBCancelChanges.Name = "rbDBCancelChanges"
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
        'rbCheckOut
        '
        Me.rbCheckOut.Caption = "Check In-Out"
        Me.rbCheckOut.Id = 11
        Me.rbCheckOut.LargeImageIndex = 0
        Me.rbCheckOut.Name = "rbCheckOut"
        '
        'rbToolNotes
        '
        Me.rbToolNotes.Caption = "Tool's Notes"
        Me.rbToolNotes.Id = 12
        Me.rbToolNotes.LargeImageIndex = 1
        Me.rbToolNotes.Name = "rbToolNotes"
        '
        'rbFilterCheckedOut
        '
        Me.rbFilterCheckedOut.Caption = "All Checked Out"
        Me.rbFilterCheckedOut.Id = 13
        Me.rbFilterCheckedOut.LargeImageIndex = 4
        Me.rbFilterCheckedOut.Name = "rbFilterCheckedOut"
        '
        'rvFilterPastDue
        '
        Me.rvFilterPastDue.Caption = "All Past Due"
        Me.rvFilterPastDue.Id = 14
        Me.rvFilterPastDue.LargeImageIndex = 2
        Me.rvFilterPastDue.Name = "rvFilterPastDue"
        '
        'rbFilterAll
        '
        Me.rbFilterAll.Caption = "View All"
        Me.rbFilterAll.Id = 15
        Me.rbFilterAll.LargeImageIndex = 3
        Me.rbFilterAll.Name = "rbFilterAll"
        '
        'rbInspectAdd
        '
        Me.rbInspectAdd.Caption = "Add Inspection"
        Me.rbInspectAdd.Id = 16
        Me.rbInspectAdd.LargeImageIndex = 5
        Me.rbInspectAdd.Name = "rbInspectAdd"
        '
        'rbInspectEdit
        '
        Me.rbInspectEdit.Caption = "Edit Inspection"
        Me.rbInspectEdit.Id = 17
        Me.rbInspectEdit.LargeImageIndex = 24
        Me.rbInspectEdit.Name = "rbInspectEdit"
        '
        'rbInspectDelete
        '
        Me.rbInspectDelete.Caption = "Delete Selected Entry"
        Me.rbInspectDelete.Id = 18
        Me.rbInspectDelete.LargeImageIndex = 6
        Me.rbInspectDelete.Name = "rbInspectDelete"
        '
        'rbInspectDeleteRange
        '
        Me.rbInspectDeleteRange.Caption = "Delete Date Range"
        Me.rbInspectDeleteRange.Id = 19
        Me.rbInspectDeleteRange.LargeImageIndex = 8
        Me.rbInspectDeleteRange.Name = "rbInspectDeleteRange"
        '
        'rbHistoryDelete
        '
        Me.rbHistoryDelete.Caption = "Delete Selected Entry"
        Me.rbHistoryDelete.Id = 20
        Me.rbHistoryDelete.LargeImageIndex = 6
        Me.rbHistoryDelete.Name = "rbHistoryDelete"
        '
        'rbHistoryDeleteRange
        '
        Me.rbHistoryDeleteRange.Caption = "Delete Date Range"
        Me.rbHistoryDeleteRange.Id = 21
        Me.rbHistoryDeleteRange.LargeImageIndex = 8
        Me.rbHistoryDeleteRange.Name = "rbHistoryDeleteRange"
        '
        'rbHistoryEdit
        '
        Me.rbHistoryEdit.Caption = "Edit Entry"
        Me.rbHistoryEdit.Id = 22
        Me.rbHistoryEdit.LargeImageIndex = 7
        Me.rbHistoryEdit.Name = "rbHistoryEdit"
        '
        'rbRptCheckedOut
        '
        Me.rbRptCheckedOut.Caption = "All Checked Out"
        Me.rbRptCheckedOut.Id = 28
        Me.rbRptCheckedOut.LargeImageIndex = 4
        Me.rbRptCheckedOut.Name = "rbRptCheckedOut"
        '
        'rbRptOverDue
        '
        Me.rbRptOverDue.Caption = "All Past Due"
        Me.rbRptOverDue.Id = 29
        Me.rbRptOverDue.LargeImageIndex = 2
        Me.rbRptOverDue.Name = "rbRptOverDue"
        '
        'rbRptAllAvailable
        '
        Me.rbRptAllAvailable.Caption = "All Tools Available"
        Me.rbRptAllAvailable.Id = 30
        Me.rbRptAllAvailable.LargeImageIndex = 17
        Me.rbRptAllAvailable.Name = "rbRptAllAvailable"
        '
        'rbRptAllTools
        '
        Me.rbRptAllTools.Caption = "All Tools"
        Me.rbRptAllTools.Id = 31
        Me.rbRptAllTools.LargeImageIndex = 16
        Me.rbRptAllTools.Name = "rbRptAllTools"
        '
        'rbRptFutureInspections
        '
        Me.rbRptFutureInspections.Caption = "Upcoming Inspections"
        Me.rbRptFutureInspections.Id = 32
        Me.rbRptFutureInspections.LargeImageIndex = 15
        Me.rbRptFutureInspections.Name = "rbRptFutureInspections"
        '
        'rbPrintHistory
        '
        Me.rbPrintHistory.Caption = "Print History Log"
        Me.rbPrintHistory.Id = 33
        Me.rbPrintHistory.LargeImageIndex = 21
        Me.rbPrintHistory.Name = "rbPrintHistory"
        '
        'rbPrintInspectLog
        '
        Me.rbPrintInspectLog.Caption = "Print Inspections Log"
        Me.rbPrintInspectLog.Id = 34
        Me.rbPrintInspectLog.LargeImageIndex = 20
        Me.rbPrintInspectLog.Name = "rbPrintInspectLog"
        '
        'rbAddNew
        '
        Me.rbAddNew.Caption = "Add New"
        Me.rbAddNew.Id = 35
        Me.rbAddNew.LargeImageIndex = 22
        Me.rbAddNew.Name = "rbAddNew"
        '
        'rbSaveChanges
        '
        Me.rbSaveChanges.Caption = "Save Changes"
        Me.rbSaveChanges.Id = 36
        Me.rbSaveChanges.LargeImageIndex = 23
        Me.rbSaveChanges.Name = "rbSaveChanges"
        '
        'rbFind
        '
        Me.rbFind.Caption = "Search"
        Me.rbFind.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbFind.Id = 37
        Me.rbFind.LargeImageIndex = 25
        Me.rbFind.Name = "rbFind"
        '
        'rbPrintBarcode
        '
        Me.rbPrintBarcode.Caption = "Barcode Labels"
        Me.rbPrintBarcode.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbPrintBarcode.Id = 42
        Me.rbPrintBarcode.LargeImageIndex = 29
        Me.rbPrintBarcode.Name = "rbPrintBarcode"
        '
        'rmHelp
        '
        Me.rmHelp.Caption = "Help"
        Me.rmHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmHelp.Id = 1
        Me.rmHelp.ImageIndex = 14
        Me.rmHelp.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbModuleHelp), New DevExpress.XtraBars.LinkPersistInfo(Me.rbBrowseHelp)})
        Me.rmHelp.Name = "rmHelp"
        '
        'rbModuleHelp
        '
        Me.rbModuleHelp.Caption = "Tools Database Help"
        Me.rbModuleHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbModuleHelp.Id = 2
        Me.rbModuleHelp.ImageIndex = 14
        Me.rbModuleHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.rbModuleHelp.Name = "rbModuleHelp"
        '
        'rbBrowseHelp
        '
        Me.rbBrowseHelp.Caption = "Browse Help Files"
        Me.rbBrowseHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbBrowseHelp.Id = 3
        Me.rbBrowseHelp.ImageIndex = 15
        Me.rbBrowseHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys))
        Me.rbBrowseHelp.Name = "rbBrowseHelp"
        '
        'rbMassInspect
        '
        Me.rbMassInspect.Caption = "Add Multiple Inspections"
        InitializeComponentRibbonPagesAndEditors()
        InitializeComponentDetailsLayout()
        InitializeComponentGridsAndNavBar()
    End Sub

End Class
