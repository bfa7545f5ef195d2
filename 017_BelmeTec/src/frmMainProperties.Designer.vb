Partial Class frmMainProperties
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainProperties))
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.ApplicationMenu = New DevExpress.XtraBars.Ribbon.ApplicationMenu(Me.components)
        Me.rmPrintOptions = New DevExpress.XtraBars.BarSubItem()
        Me.rbPrintRecord = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPrintDirect = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPrintPreview = New DevExpress.XtraBars.BarButtonItem()
        Me.rmManageUserFields = New DevExpress.XtraBars.BarSubItem()
        Me.rbSpecialSelected = New DevExpress.XtraBars.BarButtonItem()
        Me.rbSpecialLists = New DevExpress.XtraBars.BarButtonItem()
        Me.rmGridOptions = New DevExpress.XtraBars.BarSubItem()
        Me.rbGridPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGridSave = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGridReset = New DevExpress.XtraBars.BarButtonItem()
        Me.rbExit = New DevExpress.XtraBars.BarButtonItem()
        Me.imagesSmall = New System.Windows.Forms.ImageList(Me.components)
        Me.rbDBMoveFirst = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMovePrevious = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMoveNext = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMoveLast = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBAddNew = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBPost = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBCancel = New DevExpress.XtraBars.BarButtonItem()
        Me.rbAddNew = New DevExpress.XtraBars.BarButtonItem()
        Me.rbSaveChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.lblRecordxOFx = New DevExpress.XtraBars.BarStaticItem()
        Me.lblCurrentRecord = New DevExpress.XtraBars.BarStaticItem()
        Me.rbAddRootFolder = New DevExpress.XtraBars.BarButtonItem()
        Me.rbAddSubFolder = New DevExpress.XtraBars.BarButtonItem()
        Me.rbAddNewDoc = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDeleteFolder = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDeleteDocument = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRenameFolder = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPropNotes = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPrintNotes = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPrintAssets = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPrintInventory = New DevExpress.XtraBars.BarButtonItem()
        Me.rbInventoryRooms = New DevExpress.XtraBars.BarButtonItem()
        Me.rmInventory = New DevExpress.XtraBars.BarSubItem()
        Me.rbCurrentInventoryItem = New DevExpress.XtraBars.BarButtonItem()
        Me.rbSearch = New DevExpress.XtraBars.BarButtonItem()
        Me.rmHelp = New DevExpress.XtraBars.BarSubItem()
        Me.rbHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.rbBrowseHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.imagesLarge = New System.Windows.Forms.ImageList(Me.components)
        Me.rpProperties = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgRecords = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgNotes = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgPrintOptions = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgFind = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgExit = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.tabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.tabLookup = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.ckShowGrouping = New DevExpress.XtraEditors.CheckEdit()
        Me.ckFilterRow = New DevExpress.XtraEditors.CheckEdit()
        Me.gridLookup = New DevExpress.XtraGrid.GridControl()
        Me.bsProperties = New System.Windows.Forms.BindingSource(Me.components)
        Me.MCMainDataSet = New BelmeTec.MCMainDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUniqueID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEquipCnt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClientCnt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContactName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContactTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPostalCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContactPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDirections = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContactExt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContactEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCountry = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsActive = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnEditDirections = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCountry = New DevExpress.XtraEditors.SimpleButton()
        Me.cboContactTitle = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnContactTitle = New DevExpress.XtraEditors.SimpleButton()
        Me.dataSpecial = New DevExpress.XtraEditors.DataNavigator()
        Me.bsSpecial = New System.Windows.Forms.BindingSource(Me.components)
        Me.gridSpecial = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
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
        Me.txtDirections = New DevExpress.XtraEditors.MemoEdit()
        Me.txtUser8 = New DevExpress.XtraEditors.TextEdit()
        Me.txtUser4 = New DevExpress.XtraEditors.TextEdit()
        Me.txtUser7 = New DevExpress.XtraEditors.TextEdit()
        Me.txtUser3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtUser6 = New DevExpress.XtraEditors.TextEdit()
        Me.txtUser2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtUser5 = New DevExpress.XtraEditors.TextEdit()
        Me.txtUser1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtEmail = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtPostal = New DevExpress.XtraEditors.TextEdit()
        Me.txtExtension = New DevExpress.XtraEditors.TextEdit()
        Me.txtPhoneNo = New DevExpress.XtraEditors.TextEdit()
        Me.txtCity = New DevExpress.XtraEditors.TextEdit()
        Me.txtAddress2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtAddress1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtDescription = New DevExpress.XtraEditors.TextEdit()
        Me.txtContact = New DevExpress.XtraEditors.TextEdit()
        Me.txtState = New DevExpress.XtraEditors.ButtonEdit()
        Me.cboCountry = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.grpContactInfo = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblDescription = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblContact = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPhoneNo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPhoneExt = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblEmail = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.grpAddress = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblAddress1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblAddress2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblCity = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblState = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPostal = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblCountry = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.grpSpecial = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblUser1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblUser8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblSpecialGrid = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.grpDirections = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblDirections = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.tabAssets = New DevExpress.XtraTab.XtraTabPage()
        Me.gridAssets = New DevExpress.XtraGrid.GridControl()
        Me.bsAssets = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colEquipID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colManufacturer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModelNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSerialNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssignedTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmployID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSafetyInsID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBuilding = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRoom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassification = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendorName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendorID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMeterValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMeterType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpecial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAppDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAppraisedValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colServiceDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPicture = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWarrantyInfo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWarrantyStart = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWarrantyEnd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLicYear = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLicenseNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLicRenewal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLicState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVehicleNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOwnership = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBarcode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBarcodeText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPropertyID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPropertyName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLeaseCompany = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLeaseID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLeaseStart = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLeaseEnd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInService = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUseMeter = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrpTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPurchaseType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPurchaseCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBuyVendor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBuyVendorUID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPONumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAppraisalType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSalvageValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLifeTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCurrentStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateSold = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSalesPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsVehicle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlateNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsSub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParentUID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParentName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPurchaseDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.txtAssetModel = New DevExpress.XtraEditors.TextEdit()
        Me.txtAssetMaker = New DevExpress.XtraEditors.TextEdit()
        Me.txtAssetSerial = New DevExpress.XtraEditors.TextEdit()
        Me.calcAssetMeter = New DevExpress.XtraEditors.CalcEdit()
        Me.txtReference = New DevExpress.XtraEditors.TextEdit()
        Me.txtAssetDescription = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblAssetDescription = New DevExpress.XtraLayout.LayoutControlItem()
        Me.grpMeter = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblCurrentMeter = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblReference = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblAssetSerial = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblAssetMaker = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblAssetModel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.btnAssetWOs = New DevExpress.XtraEditors.SimpleButton()
        Me.tabInventory = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnSupplierName = New DevExpress.XtraEditors.SimpleButton()
        Me.btnItemMaker = New DevExpress.XtraEditors.SimpleButton()
        Me.btnItemClass = New DevExpress.XtraEditors.SimpleButton()
        Me.btnItemRoom = New DevExpress.XtraEditors.SimpleButton()
        Me.btnItemDescription = New DevExpress.XtraEditors.SimpleButton()
        Me.dataInventory = New DevExpress.XtraEditors.DataNavigator()
        Me.calcItemQty = New DevExpress.XtraEditors.CalcEdit()
        Me.bsInventory = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextEdit1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtModel = New DevExpress.XtraEditors.TextEdit()
        Me.gridInventory = New DevExpress.XtraGrid.GridControl()
        Me.GridView4 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUniqueID2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParentUID2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassification1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colManufacturer1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSerialNo1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSupplierName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendorUID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemPic = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRoomArea = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.txtItemNotes = New DevExpress.XtraEditors.MemoEdit()
        Me.cboItemDescription = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboRoomArea = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboClassification = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboManufacturer = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboSupplierName = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup3 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.grpInventoryDetails = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblItemDescription = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblItemClassification = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblItemModel = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblItemManufacturer = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblSerialNo = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblVendor = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.lblItemNotes = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblRoomArea = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblItemQty = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblGrdInventory = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.tabTreeDocs = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.grpTreeView = New DevExpress.XtraEditors.GroupControl()
        Me.btnAddTopNode = New DevExpress.XtraEditors.SimpleButton()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.imagesTree = New System.Windows.Forms.ImageList(Me.components)
        Me.grpTreeDocs = New DevExpress.XtraEditors.GroupControl()
        Me.btnInsertVendor = New DevExpress.XtraEditors.SimpleButton()
        Me.btnTreeDetails = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrintTreeDoc = New DevExpress.XtraEditors.SimpleButton()
        Me.grpTreeDetails = New DevExpress.XtraEditors.GroupControl()
        Me.txtTreeDetails = New DevExpress.XtraEditors.MemoEdit()
        Me.btnOpenLink = New DevExpress.XtraEditors.SimpleButton()
        Me.txtLinkedDoc = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtTreeDocDescription = New DevExpress.XtraEditors.TextEdit()
        Me.lblDocDescription = New DevExpress.XtraEditors.LabelControl()
        Me.PopupTreeMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.navMainGroup = New DevExpress.XtraNavBar.NavBarGroup()
        Me.nbPreviewRecord = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbNotes = New DevExpress.XtraNavBar.NavBarItem()
        Me.imagesMed = New System.Windows.Forms.ImageList(Me.components)
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel(Me.components)
        Me.taProperties = New BelmeTec.MCMainDataSetTableAdapters.PropertiesTableAdapter()
        Me.taEquipment = New BelmeTec.MCMainDataSetTableAdapters.EquipmentTableAdapter()
        Me.taSpecial = New BelmeTec.MCMainDataSetTableAdapters.SpecialTableAdapter()
        Me.bsTreeDocs = New System.Windows.Forms.BindingSource(Me.components)
        Me.taTreeDocs = New BelmeTec.MCMainDataSetTableAdapters.TreeDocsTableAdapter()
        Me.taProp_Inventory = New BelmeTec.MCMainDataSetTableAdapters.Prop_InventoryTableAdapter()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplicationMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabControl.SuspendLayout()
        Me.tabLookup.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.ckShowGrouping.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckFilterRow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDetails.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.cboContactTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSpecial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridSpecial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDirections.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUser1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPostal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtExtension.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhoneNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAddress1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContact.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtState.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCountry.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpContactInfo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPhoneNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPhoneExt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEmail, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPostal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCountry, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpSpecial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblUser8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSpecialGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpDirections, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDirections, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAssets.SuspendLayout()
        CType(Me.gridAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.txtAssetModel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAssetMaker.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAssetSerial.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcAssetMeter.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReference.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAssetDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAssetDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpMeter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCurrentMeter, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblReference, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAssetSerial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAssetMaker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAssetModel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabInventory.SuspendLayout()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.calcItemQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TextEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtModel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtItemNotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboItemDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboRoomArea.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboClassification.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboManufacturer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSupplierName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpInventoryDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblItemDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblItemClassification, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblItemModel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblItemManufacturer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSerialNo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblVendor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblItemNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRoomArea, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblItemQty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGrdInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTreeDocs.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.grpTreeView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTreeView.SuspendLayout()
        CType(Me.grpTreeDocs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTreeDocs.SuspendLayout()
        CType(Me.grpTreeDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpTreeDetails.SuspendLayout()
        CType(Me.txtTreeDetails.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLinkedDoc.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTreeDocDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupTreeMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTreeDocs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ApplicationButtonDropDownControl = Me.ApplicationMenu
        Me.RibbonControl1.ApplicationButtonText = "File"
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.imagesSmall
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.rmManageUserFields, Me.rbSpecialSelected, Me.rbSpecialLists, Me.rbDBMoveFirst, Me.rbDBMovePrevious, Me.rbDBMoveNext, Me.rbDBMoveLast, Me.rbDBAddNew, Me.rbDBDelete, Me.rbDBPost, Me.rbDBCancel, Me.rbAddNew, Me.rbSaveChanges, Me.lblRecordxOFx, Me.lblCurrentRecord, Me.rbAddRootFolder, Me.rbAddSubFolder, Me.rbAddNewDoc, Me.rbDeleteFolder, Me.rbDeleteDocument, Me.rbRefresh, Me.rbRenameFolder, Me.rmPrintOptions, Me.rbPrintRecord, Me.rbPrintDirect, Me.rbPrintPreview, Me.rbPropNotes, Me.rbPrintNotes, Me.rbPrintAssets, Me.rbPrintInventory, Me.rbInventoryRooms, Me.rmInventory, Me.rbCurrentInventoryItem, Me.rbSearch, Me.rbExit, Me.rmGridOptions, Me.rbGridPrint, Me.rbGridSave, Me.rbGridReset, Me.rmHelp, Me.rbHelp, Me.rbBrowseHelp})
        Me.RibbonControl1.LargeImages = Me.imagesLarge
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 43
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.PageHeaderItemLinks.Add(Me.rmHelp)
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpProperties})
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
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBPost, True)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBCancel)
        '
        'ApplicationMenu
        '
        Me.ApplicationMenu.ItemLinks.Add(Me.rmPrintOptions)
        Me.ApplicationMenu.ItemLinks.Add(Me.rmManageUserFields)
        Me.ApplicationMenu.ItemLinks.Add(Me.rmGridOptions)
        Me.ApplicationMenu.ItemLinks.Add(Me.rbExit, True)
        Me.ApplicationMenu.Name = "ApplicationMenu"
        Me.ApplicationMenu.Ribbon = Me.RibbonControl1
        '
        'rmPrintOptions
        '
        Me.rmPrintOptions.Caption = "Print Options"
        Me.rmPrintOptions.Description = "Provides various print option for the current property"
        Me.rmPrintOptions.Id = 23
        Me.rmPrintOptions.LargeImageIndex = 9
        Me.rmPrintOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintRecord), New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintDirect), New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintPreview)})
        Me.rmPrintOptions.Name = "rmPrintOptions"
        '
        'rbPrintRecord
        '
        Me.rbPrintRecord.Caption = "Print Current Record"
        Me.rbPrintRecord.Description = "Allows you to set a printer before print"
        Me.rbPrintRecord.Id = 24
        Me.rbPrintRecord.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P)
        Me.rbPrintRecord.LargeImageIndex = 8
        Me.rbPrintRecord.Name = "rbPrintRecord"
        '
        'rbPrintDirect
        '
        Me.rbPrintDirect.Caption = "Direct Print"
        Me.rbPrintDirect.Description = "Send the current record directly to the default printer"
        Me.rbPrintDirect.Id = 25
        Me.rbPrintDirect.LargeImageIndex = 7
        Me.rbPrintDirect.Name = "rbPrintDirect"
        '
        'rbPrintPreview
        '
        Me.rbPrintPreview.Caption = "Print Preview"
        Me.rbPrintPreview.Description = "Preview record prior to printing"
        Me.rbPrintPreview.Id = 26
        Me.rbPrintPreview.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F12)
        Me.rbPrintPreview.LargeImageIndex = 6
        Me.rbPrintPreview.Name = "rbPrintPreview"
        '
        'rmManageUserFields
        '
        Me.rmManageUserFields.Caption = "Manage Special Fields"
        Me.rmManageUserFields.Description = "Manage User Defined Fields"
        Me.rmManageUserFields.Id = 1
        Me.rmManageUserFields.LargeImageIndex = 0
        Me.rmManageUserFields.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbSpecialSelected), New DevExpress.XtraBars.LinkPersistInfo(Me.rbSpecialLists)})
        Me.rmManageUserFields.Name = "rmManageUserFields"
        '
        'rbSpecialSelected
        '
        Me.rbSpecialSelected.Caption = "Manage Selected Fields"
        Me.rbSpecialSelected.Description = "Manage the selected Special Fields Titles"
        Me.rbSpecialSelected.Id = 2
        Me.rbSpecialSelected.LargeImageIndex = 2
        Me.rbSpecialSelected.Name = "rbSpecialSelected"
        '
        'rbSpecialLists
        '
        Me.rbSpecialLists.Caption = "Manage Special Lists"
        Me.rbSpecialLists.Description = "Manage Special User Fields Lists"
        Me.rbSpecialLists.Id = 3
        Me.rbSpecialLists.LargeImageIndex = 1
        Me.rbSpecialLists.Name = "rbSpecialLists"
        '
        'rmGridOptions
        '
        Me.rmGridOptions.Caption = "Main Grid Options"
        Me.rmGridOptions.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmGridOptions.Description = "Allows you to save the current layout or print the grid"
        Me.rmGridOptions.Id = 36
        Me.rmGridOptions.LargeImageIndex = 18
        Me.rmGridOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridSave), New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridReset)})
        Me.rmGridOptions.Name = "rmGridOptions"
        '
        'rbGridPrint
        '
        Me.rbGridPrint.Caption = "Print Lookup Grid"
        Me.rbGridPrint.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbGridPrint.Description = "Provides a print preview of the current lookup grid"
        Me.rbGridPrint.Id = 37
        Me.rbGridPrint.LargeImageIndex = 19
        Me.rbGridPrint.Name = "rbGridPrint"
        '
        'rbGridSave
        '
        Me.rbGridSave.Caption = "Save Grid Layout"
        Me.rbGridSave.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbGridSave.Description = "Saves the current grid layout to be reopened on next load"
        Me.rbGridSave.Id = 38
        Me.rbGridSave.LargeImageIndex = 20
        Me.rbGridSave.Name = "rbGridSave"
        '
        'rbGridReset
        '
        Me.rbGridReset.Caption = "Reset Grid Layout "
        Me.rbGridReset.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbGridReset.Description = "Resets the lookup grid to default settings"
        Me.rbGridReset.Id = 39
        Me.rbGridReset.LargeImageIndex = 21
        Me.rbGridReset.Name = "rbGridReset"
        '
        'rbExit
        '
        Me.rbExit.Caption = "Exit Module"
        Me.rbExit.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbExit.Description = "Close and Exit Module"
        Me.rbExit.Id = 35
        Me.rbExit.LargeImageIndex = 15
        Me.rbExit.Name = "rbExit"
        '
        'imagesSmall
        '
        Me.imagesSmall.ImageStream = CType(resources.GetObject("imagesSmall.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imagesSmall.TransparentColor = System.Drawing.Color.Transparent
        Me.imagesSmall.Images.SetKeyName(0, "cancel16_h.png")
        Me.imagesSmall.Images.SetKeyName(1, "delete16_h.png")
        Me.imagesSmall.Images.SetKeyName(2, "first16_h.png")
        Me.imagesSmall.Images.SetKeyName(3, "insert16_h.png")
        Me.imagesSmall.Images.SetKeyName(4, "last16_h.png")
        Me.imagesSmall.Images.SetKeyName(5, "next16_h.png")
        Me.imagesSmall.Images.SetKeyName(6, "post16_h.png")
        Me.imagesSmall.Images.SetKeyName(7, "previous16_h.png")
        Me.imagesSmall.Images.SetKeyName(8, "treenode_add_main16_h.ico")
        Me.imagesSmall.Images.SetKeyName(9, "Add_Sub16h.ico")
        Me.imagesSmall.Images.SetKeyName(10, "document_new16h.png")
        Me.imagesSmall.Images.SetKeyName(11, "document_delete16h.png")
        Me.imagesSmall.Images.SetKeyName(12, "treenode_delete_sub16_h.ico")
        Me.imagesSmall.Images.SetKeyName(13, "Rename32h.ico")
        Me.imagesSmall.Images.SetKeyName(14, "refresh16h.png")
        Me.imagesSmall.Images.SetKeyName(15, "_Help_16h.png")
        Me.imagesSmall.Images.SetKeyName(16, "_Help16h.png")
        '
        'rbDBMoveFirst
        '
        Me.rbDBMoveFirst.Caption = "Move First"
        Me.rbDBMoveFirst.Id = 4
        Me.rbDBMoveFirst.ImageIndex = 2
        Me.rbDBMoveFirst.Name = "rbDBMoveFirst"
        '
        'rbDBMovePrevious
        '
        Me.rbDBMovePrevious.Caption = "Move Previous"
        Me.rbDBMovePrevious.Id = 5
        Me.rbDBMovePrevious.ImageIndex = 7
        Me.rbDBMovePrevious.Name = "rbDBMovePrevious"
        '
        'rbDBMoveNext
        '
        Me.rbDBMoveNext.Caption = "Move Next"
        Me.rbDBMoveNext.Id = 6
        Me.rbDBMoveNext.ImageIndex = 5
        Me.rbDBMoveNext.Name = "rbDBMoveNext"
        '
        'rbDBMoveLast
        '
        Me.rbDBMoveLast.Caption = "Move Last"
        Me.rbDBMoveLast.Id = 7
        Me.rbDBMoveLast.ImageIndex = 4
        Me.rbDBMoveLast.Name = "rbDBMoveLast"
        '
        'rbDBAddNew
        '
        Me.rbDBAddNew.Caption = "Add New"
        Me.rbDBAddNew.Id = 8
        Me.rbDBAddNew.ImageIndex = 3
        Me.rbDBAddNew.Name = "rbDBAddNew"
        '
        'rbDBDelete
        '
        Me.rbDBDelete.Caption = "Delete Record"
        Me.rbDBDelete.Id = 9
        Me.rbDBDelete.ImageIndex = 1
        Me.rbDBDelete.Name = "rbDBDelete"
        '
        'rbDBPost
        '
        Me.rbDBPost.Caption = "Post/Save Changes"
        Me.rbDBPost.Id = 10
        Me.rbDBPost.ImageIndex = 6
        Me.rbDBPost.Name = "rbDBPost"
        '
        'rbDBCancel
        '
        Me.rbDBCancel.Caption = "Cancel Changes"
        Me.rbDBCancel.Id = 11
        Me.rbDBCancel.ImageIndex = 0
        Me.rbDBCancel.Name = "rbDBCancel"
        '
        'rbAddNew
        '
        Me.rbAddNew.Caption = "Add New"
        Me.rbAddNew.Id = 12
        Me.rbAddNew.LargeImageIndex = 3
        Me.rbAddNew.Name = "rbAddNew"
        '
        'rbSaveChanges
        '
        Me.rbSaveChanges.Caption = "Save Changes"
        Me.rbSaveChanges.Id = 13
        Me.rbSaveChanges.LargeImageIndex = 4
        Me.rbSaveChanges.Name = "rbSaveChanges"
        '
        'lblRecordxOFx
        '
        Me.lblRecordxOFx.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lblRecordxOFx.Id = 14
        Me.lblRecordxOFx.Name = "lblRecordxOFx"
        Me.lblRecordxOFx.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblCurrentRecord
        '
        Me.lblCurrentRecord.Id = 15
        Me.lblCurrentRecord.Name = "lblCurrentRecord"
        Me.lblCurrentRecord.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'rbAddRootFolder
        '
        Me.rbAddRootFolder.Caption = "Add Top Node"
        Me.rbAddRootFolder.Id = 16
        Me.rbAddRootFolder.ImageIndex = 8
        Me.rbAddRootFolder.Name = "rbAddRootFolder"
        '
        'rbAddSubFolder
        '
        Me.rbAddSubFolder.Caption = "Add Sub Folder"
        Me.rbAddSubFolder.Id = 17
        Me.rbAddSubFolder.ImageIndex = 9
        Me.rbAddSubFolder.Name = "rbAddSubFolder"
        '
        'rbAddNewDoc
        '
        Me.rbAddNewDoc.Caption = "Add Document"
        Me.rbAddNewDoc.Id = 18
        Me.rbAddNewDoc.ImageIndex = 10
        Me.rbAddNewDoc.Name = "rbAddNewDoc"
        '
        'rbDeleteFolder
        '
        Me.rbDeleteFolder.Caption = "Remove Folder"
        Me.rbDeleteFolder.Id = 19
        Me.rbDeleteFolder.ImageIndex = 12
        Me.rbDeleteFolder.Name = "rbDeleteFolder"
        '
        'rbDeleteDocument
        '
        Me.rbDeleteDocument.Caption = "Remove Document"
        Me.rbDeleteDocument.Id = 20
        Me.rbDeleteDocument.ImageIndex = 11
        Me.rbDeleteDocument.Name = "rbDeleteDocument"
        '
        'rbRefresh
        '
        Me.rbRefresh.Caption = "Reload Tree"
        Me.rbRefresh.Id = 21
        Me.rbRefresh.ImageIndex = 14
        Me.rbRefresh.Name = "rbRefresh"
        '
        'rbRenameFolder
        '
        Me.rbRenameFolder.Caption = "Rename Folder"
        Me.rbRenameFolder.Id = 22
        Me.rbRenameFolder.ImageIndex = 13
        Me.rbRenameFolder.Name = "rbRenameFolder"
        '
        'rbPropNotes
        '
        Me.rbPropNotes.Caption = "Property Notes"
        Me.rbPropNotes.Id = 27
        Me.rbPropNotes.LargeImageIndex = 10
        Me.rbPropNotes.Name = "rbPropNotes"
        '
        'rbPrintNotes
        '
        Me.rbPrintNotes.Caption = "Print Notes"
        Me.rbPrintNotes.Id = 28
        Me.rbPrintNotes.LargeImageIndex = 13
        Me.rbPrintNotes.Name = "rbPrintNotes"
        '
        'rbPrintAssets
        '
        Me.rbPrintAssets.Caption = "Print Assets"
        Me.rbPrintAssets.Id = 29
        Me.rbPrintAssets.LargeImageIndex = 11
        Me.rbPrintAssets.Name = "rbPrintAssets"
        '
        'rbPrintInventory
        '
        Me.rbPrintInventory.Caption = "Sort by Descriptions"
        Me.rbPrintInventory.Id = 30
        Me.rbPrintInventory.LargeImageIndex = 12
        Me.rbPrintInventory.Name = "rbPrintInventory"
        '
        'rbInventoryRooms
        '
        Me.rbInventoryRooms.Caption = "Group By Rooms"
        Me.rbInventoryRooms.Id = 31
        Me.rbInventoryRooms.Name = "rbInventoryRooms"
        '
        'rmInventory
        '
        Me.rmInventory.Caption = "Inventory Items"
        Me.rmInventory.Id = 32
        Me.rmInventory.LargeImageIndex = 12
        Me.rmInventory.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbInventoryRooms), New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintInventory), New DevExpress.XtraBars.LinkPersistInfo(Me.rbCurrentInventoryItem)})
        Me.rmInventory.Name = "rmInventory"
        '
        'rbCurrentInventoryItem
        '
        Me.rbCurrentInventoryItem.Caption = "Selected Inventory Item"
        Me.rbCurrentInventoryItem.Id = 33
        Me.rbCurrentInventoryItem.Name = "rbCurrentInventoryItem"
        '
        'rbSearch
        '
        Me.rbSearch.Caption = "Search"
        Me.rbSearch.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbSearch.Id = 34
        Me.rbSearch.LargeImageIndex = 14
        Me.rbSearch.Name = "rbSearch"
        '
        'rmHelp
        '
        Me.rmHelp.Caption = "Help"
        Me.rmHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmHelp.Id = 40
        Me.rmHelp.ImageIndex = 15
        Me.rmHelp.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbHelp), New DevExpress.XtraBars.LinkPersistInfo(Me.rbBrowseHelp)})
        Me.rmHelp.Name = "rmHelp"
        '
        'rbHelp
        '
        Me.rbHelp.Caption = "Module Help"
        Me.rbHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbHelp.Id = 41
        Me.rbHelp.ImageIndex = 15
        Me.rbHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.rbHelp.Name = "rbHelp"
        '
        'rbBrowseHelp
        '
        Me.rbBrowseHelp.Caption = "Browse Help Files"
        Me.rbBrowseHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbBrowseHelp.Id = 42
        Me.rbBrowseHelp.ImageIndex = 16
        Me.rbBrowseHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1)
        Me.rbBrowseHelp.Name = "rbBrowseHelp"
        '
        'imagesLarge
        '
        Me.imagesLarge.ImageStream = CType(resources.GetObject("imagesLarge.ImageStream"), System.Windows.Forms.ImageListStreamer)
        InitializeComponentLookupAndDetailsTabs()
        InitializeComponentSpecialFieldsAndAssetsTab()
        InitializeComponentInventoryAndTreeDocsTabs()
        InitializeComponentNavBarAndEndInit()
    End Sub
End Class
