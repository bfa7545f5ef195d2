Partial Class ucCompensation
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucCompensation))
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.smallImages = New System.Windows.Forms.ImageList(Me.components)
        Me.rbDBMoveFirst = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMovePrevious = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMoveNext = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMoveLast = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBSaveChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBCancelChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.lblRecordxOFx = New DevExpress.XtraBars.BarStaticItem()
        Me.rbSaveChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDeleteRecord = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPrintPreview = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRptClosedClaims = New DevExpress.XtraBars.BarButtonItem()
        Me.rbFilterOpen = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDefaultFilter = New DevExpress.XtraBars.BarButtonItem()
        Me.rbClose = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRptClaimCosts = New DevExpress.XtraBars.BarButtonItem()
        Me.rmClaimsReports = New DevExpress.XtraBars.BarSubItem()
        Me.rbRptOpenClaims = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDoctorDB = New DevExpress.XtraBars.BarButtonItem()
        Me.rbInsuranceDB = New DevExpress.XtraBars.BarButtonItem()
        Me.rmGridOptions = New DevExpress.XtraBars.BarSubItem()
        Me.rbGridPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGridSave = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGridReset = New DevExpress.XtraBars.BarButtonItem()
        Me.largeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.pageClaims = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgRecords = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgDatabases = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgPreview = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgReport = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgFilters = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgExit = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.TabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.tabLookup = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.bsCompensation = New System.Windows.Forms.BindingSource(Me.components)
        Me.ObmeRelDataSet = New BellaVel.ObmeRelDataSet()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colClaimID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIncidentID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIncReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClaimNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateOpened = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateClosed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateIncident = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateReported = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompleted = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInjuries = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmployID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabSpecifics = New DevExpress.XtraTab.XtraTabPage()
        Me.txtInsCarrier = New DevExpress.XtraEditors.ButtonEdit()
        Me.lblInsCarrier = New DevExpress.XtraEditors.LabelControl()
        Me.ckClaimClosed = New DevExpress.XtraEditors.CheckEdit()
        Me.dateClosed = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.dateOpened = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtClaimNumber = New DevExpress.XtraEditors.TextEdit()
        Me.lblNumber = New DevExpress.XtraEditors.LabelControl()
        Me.tabMedical = New DevExpress.XtraTab.XtraTabPage()
        Me.btnEditCondition = New DevExpress.XtraEditors.SimpleButton()
        Me.txtLastCondition = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.dateLastExamine = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPhysician = New DevExpress.XtraEditors.ButtonEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.tabAttachments = New DevExpress.XtraTab.XtraTabPage()
        Me.btnOpenAttachment = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEditAttachment = New DevExpress.XtraEditors.SimpleButton()
        Me.dataAttachments = New DevExpress.XtraEditors.DataNavigator()
        Me.bsAttachments = New System.Windows.Forms.BindingSource(Me.components)
        Me.gridAttachments = New DevExpress.XtraGrid.GridControl()
        Me.GridView3 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAttachID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParentID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModule = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLink = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAttType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.groupPayments = New DevExpress.XtraEditors.GroupControl()
        Me.txtClaimAmount = New DevExpress.XtraEditors.TextEdit()
        Me.btnUpdateTotal = New DevExpress.XtraEditors.SimpleButton()
        Me.dataClaims = New DevExpress.XtraEditors.DataNavigator()
        Me.bsCompCosts = New System.Windows.Forms.BindingSource(Me.components)
        Me.gridPayments = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCostID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClaimID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMemo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.groupIncident = New DevExpress.XtraEditors.GroupControl()
        Me.dateIncident = New DevExpress.XtraEditors.DateEdit()
        Me.txtIncReference = New DevExpress.XtraEditors.TextEdit()
        Me.lblReference = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtInjuries = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEmployeeName = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.tabNotes = New DevExpress.XtraTab.XtraTabPage()
        Me.groupNotes = New DevExpress.XtraEditors.GroupControl()
        Me.txtNotes = New System.Windows.Forms.TextBox()
        Me.btnEdit = New DevExpress.XtraEditors.SimpleButton()
        Me.taCompensation = New BellaVel.ObmeRelDataSetTableAdapters.CompensationTableAdapter()
        Me.taCompCosts = New BellaVel.ObmeRelDataSetTableAdapters.CompCostsTableAdapter()
        Me.C1SpellChecker1 = New C1.Win.C1SpellChecker.C1SpellChecker()
        Me.taAttachments = New BellaVel.ObmeRelDataSetTableAdapters.AttachmentsTableAdapter()
        Me.gridPopupMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.tabLookup.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCompensation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDetails.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tabSpecifics.SuspendLayout()
        CType(Me.txtInsCarrier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckClaimClosed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateClosed.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateClosed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateOpened.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateOpened.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClaimNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabMedical.SuspendLayout()
        CType(Me.txtLastCondition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateLastExamine.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateLastExamine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhysician.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAttachments.SuspendLayout()
        CType(Me.bsAttachments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridAttachments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupPayments.SuspendLayout()
        CType(Me.txtClaimAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsCompCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridPayments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupIncident, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupIncident.SuspendLayout()
        CType(Me.dateIncident.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateIncident.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncReference.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInjuries.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmployeeName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabNotes.SuspendLayout()
        CType(Me.groupNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupNotes.SuspendLayout()
        CType(Me.C1SpellChecker1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridPopupMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ApplicationButtonText = Nothing
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.smallImages
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.rbDBMoveFirst, Me.rbDBMovePrevious, Me.rbDBMoveNext, Me.rbDBMoveLast, Me.rbDBSaveChanges, Me.rbDBCancelChanges, Me.lblRecordxOFx, Me.rbSaveChanges, Me.rbDeleteRecord, Me.rbPrintPreview, Me.rbRptClosedClaims, Me.rbFilterOpen, Me.rbDefaultFilter, Me.rbClose, Me.rbRptClaimCosts, Me.rmClaimsReports, Me.rbRptOpenClaims, Me.rbDoctorDB, Me.rbInsuranceDB, Me.rmGridOptions, Me.rbGridPrint, Me.rbGridSave, Me.rbGridReset})
        Me.RibbonControl1.LargeImages = Me.largeImages
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 24
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.pageClaims})
        Me.RibbonControl1.Size = New System.Drawing.Size(1000, 140)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveFirst)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMovePrevious)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveNext)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveLast)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBSaveChanges, True)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBCancelChanges)
        '
        'smallImages
        '
        Me.smallImages.ImageStream = CType(resources.GetObject("smallImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.smallImages.TransparentColor = System.Drawing.Color.Transparent
        Me.smallImages.Images.SetKeyName(0, "first16_h.png")
        Me.smallImages.Images.SetKeyName(1, "last16_h.png")
        Me.smallImages.Images.SetKeyName(2, "next16_h.png")
        Me.smallImages.Images.SetKeyName(3, "post16_h.png")
        Me.smallImages.Images.SetKeyName(4, "previous16_h.png")
        Me.smallImages.Images.SetKeyName(5, "cancel16_h.png")
        Me.smallImages.Images.SetKeyName(6, "delete16_h.png")
        Me.smallImages.Images.SetKeyName(7, "insert16_h.png")
        Me.smallImages.Images.SetKeyName(8, "table_reset16h.png")
        Me.smallImages.Images.SetKeyName(9, "table_save16h.png")
        Me.smallImages.Images.SetKeyName(10, "tableOptions16h.png")
        Me.smallImages.Images.SetKeyName(11, "tablePrint16h.png")
        '
        'rbDBMoveFirst
        '
        Me.rbDBMoveFirst.Caption = "Move First"
        Me.rbDBMoveFirst.Id = 1
        Me.rbDBMoveFirst.ImageIndex = 0
        Me.rbDBMoveFirst.Name = "rbDBMoveFirst"
        '
        'rbDBMovePrevious
        '
        Me.rbDBMovePrevious.Caption = "Move Previous"
        Me.rbDBMovePrevious.Id = 2
        Me.rbDBMovePrevious.ImageIndex = 4
        Me.rbDBMovePrevious.Name = "rbDBMovePrevious"
        '
        'rbDBMoveNext
        '
        Me.rbDBMoveNext.Caption = "Move Next"
        Me.rbDBMoveNext.Id = 3
        Me.rbDBMoveNext.ImageIndex = 2
        Me.rbDBMoveNext.Name = "rbDBMoveNext"
        '
        'rbDBMoveLast
        '
        Me.rbDBMoveLast.Caption = "Move Last"
        Me.rbDBMoveLast.Id = 4
        Me.rbDBMoveLast.ImageIndex = 1
        Me.rbDBMoveLast.Name = "rbDBMoveLast"
        '
        'rbDBSaveChanges
        '
        Me.rbDBSaveChanges.Caption = "Post Changes"
        Me.rbDBSaveChanges.Id = 5
        Me.rbDBSaveChanges.ImageIndex = 3
        Me.rbDBSaveChanges.Name = "rbDBSaveChanges"
        '
        'rbDBCancelChanges
        '
        Me.rbDBCancelChanges.Caption = "Cancel Changes"
        Me.rbDBCancelChanges.Id = 6
        Me.rbDBCancelChanges.ImageIndex = 5
        Me.rbDBCancelChanges.Name = "rbDBCancelChanges"
        '
        'lblRecordxOFx
        '
        Me.lblRecordxOFx.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lblRecordxOFx.Caption = "No Current Record"
        Me.lblRecordxOFx.Id = 7
        Me.lblRecordxOFx.Name = "lblRecordxOFx"
        Me.lblRecordxOFx.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'rbSaveChanges
        '
        Me.rbSaveChanges.Caption = "Save Changes"
        Me.rbSaveChanges.Id = 8
        Me.rbSaveChanges.LargeImageIndex = 1
        Me.rbSaveChanges.Name = "rbSaveChanges"
        '
        'rbDeleteRecord
        '
        Me.rbDeleteRecord.Caption = "Delete Record"
        Me.rbDeleteRecord.Id = 9
        Me.rbDeleteRecord.LargeImageIndex = 0
        Me.rbDeleteRecord.Name = "rbDeleteRecord"
        '
        'rbPrintPreview
        '
        Me.rbPrintPreview.Caption = "Print Preview"
        Me.rbPrintPreview.Id = 10
        Me.rbPrintPreview.LargeImageIndex = 2
        Me.rbPrintPreview.Name = "rbPrintPreview"
        '
        'rbRptClosedClaims
        '
        Me.rbRptClosedClaims.Caption = "Closed Claims (Date Range)"
        Me.rbRptClosedClaims.Id = 11
        Me.rbRptClosedClaims.LargeImageIndex = 3
        Me.rbRptClosedClaims.Name = "rbRptClosedClaims"
        '
        'rbFilterOpen
        '
        Me.rbFilterOpen.Caption = "Open Claims"
        Me.rbFilterOpen.Id = 12
        Me.rbFilterOpen.LargeImageIndex = 4
        Me.rbFilterOpen.Name = "rbFilterOpen"
        '
        'rbDefaultFilter
        '
        Me.rbDefaultFilter.Caption = "Default Filter"
        Me.rbDefaultFilter.Id = 13
        Me.rbDefaultFilter.LargeImageIndex = 5
        Me.rbDefaultFilter.Name = "rbDefaultFilter"
        '
        'rbClose
        '
        Me.rbClose.Caption = "Close"
        Me.rbClose.Id = 14
        Me.rbClose.LargeImageIndex = 6
        Me.rbClose.Name = "rbClose"
        '
        'rbRptClaimCosts
        '
        Me.rbRptClaimCosts.Caption = "Claims Costs"
        Me.rbRptClaimCosts.Id = 15
        Me.rbRptClaimCosts.LargeImageIndex = 7
        Me.rbRptClaimCosts.Name = "rbRptClaimCosts"
        '
        'rmClaimsReports
        '
        Me.rmClaimsReports.Caption = "Claims Reports"
        Me.rmClaimsReports.Id = 16
        Me.rmClaimsReports.LargeImageIndex = 3
        Me.rmClaimsReports.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbRptOpenClaims), New DevExpress.XtraBars.LinkPersistInfo(Me.rbRptClosedClaims)})
        Me.rmClaimsReports.Name = "rmClaimsReports"
        '
        'rbRptOpenClaims
        '
        Me.rbRptOpenClaims.Caption = "Open Claims (Date Range)"
        Me.rbRptOpenClaims.Id = 17
        Me.rbRptOpenClaims.Name = "rbRptOpenClaims"
        '
        'rbDoctorDB
        '
        Me.rbDoctorDB.Caption = "Physicians Database"
        Me.rbDoctorDB.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbDoctorDB.Id = 18
        Me.rbDoctorDB.LargeImageIndex = 8
        Me.rbDoctorDB.Name = "rbDoctorDB"
        '
        'rbInsuranceDB
        '
        Me.rbInsuranceDB.Caption = "Insurance Carriers"
        Me.rbInsuranceDB.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbInsuranceDB.Id = 19
        Me.rbInsuranceDB.LargeImageIndex = 9
        Me.rbInsuranceDB.Name = "rbInsuranceDB"
        '
        'rmGridOptions
        '
        Me.rmGridOptions.Caption = "Main Grid Options"
        Me.rmGridOptions.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmGridOptions.Description = "Allows you to save the current layout or print the grid"
        Me.rmGridOptions.Id = 20
        Me.rmGridOptions.ImageIndex = 10
        Me.rmGridOptions.LargeImageIndex = 10
        Me.rmGridOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridSave), New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridReset)})
        Me.rmGridOptions.Name = "rmGridOptions"
        '
        'rbGridPrint
        '
        Me.rbGridPrint.Caption = "Print Lookup Grid"
        Me.rbGridPrint.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbGridPrint.Description = "Provides a print preview of the current lookup grid"
        Me.rbGridPrint.Id = 21
        Me.rbGridPrint.ImageIndex = 11
        Me.rbGridPrint.LargeImageIndex = 11
        Me.rbGridPrint.Name = "rbGridPrint"
        '
        'rbGridSave
        '
        Me.rbGridSave.Caption = "Save Grid Layout"
        Me.rbGridSave.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbGridSave.Description = "Saves the current grid layout to be reopened on nexr load"
        Me.rbGridSave.Id = 22
        Me.rbGridSave.ImageIndex = 9
        Me.rbGridSave.LargeImageIndex = 12
        Me.rbGridSave.Name = "rbGridSave"
        '
        'rbGridReset
        '
        Me.rbGridReset.Caption = "Reset Grid Layout"
        Me.rbGridReset.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbGridReset.Description = "Resets the lookup grid to default settings"
        Me.rbGridReset.Id = 23
        Me.rbGridReset.ImageIndex = 10
        Me.rbGridReset.LargeImageIndex = 13
        Me.rbGridReset.Name = "rbGridReset"
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "Compensation_Delete_32h.png")
        Me.largeImages.Images.SetKeyName(1, "Compensation_Save_32h.png")
        Me.largeImages.Images.SetKeyName(2, "Preview_32x32h.png")
        Me.largeImages.Images.SetKeyName(3, "2Safety_Claims_Rpt_32h.png")
        Me.largeImages.Images.SetKeyName(4, "Compensation_Open_32h.png")
        Me.largeImages.Images.SetKeyName(5, "SortAndFilter32h.png")
        Me.largeImages.Images.SetKeyName(6, "CloseHeaderAndFooter_32x32h.png")
        Me.largeImages.Images.SetKeyName(7, "2Safety_Costs_Rpt_32h.png")
        Me.largeImages.Images.SetKeyName(8, "Physician32h.png")
        Me.largeImages.Images.SetKeyName(9, "insurance_executive_32h.png")
        Me.largeImages.Images.SetKeyName(10, "table_options32h.png")
        Me.largeImages.Images.SetKeyName(11, "table_print32h.png")
        Me.largeImages.Images.SetKeyName(12, "table_save32h.png")
        Me.largeImages.Images.SetKeyName(13, "table-undo32h.png")
        '
        'pageClaims
        '
        Me.pageClaims.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgRecords, Me.rgDatabases, Me.rgPreview, Me.rgReport, Me.rgFilters, Me.rgExit})
        Me.pageClaims.Name = "pageClaims"
        Me.pageClaims.Text = "Claims"
        '
        'rgRecords
        '
        Me.rgRecords.ItemLinks.Add(Me.rbSaveChanges)
        Me.rgRecords.ItemLinks.Add(Me.rbDeleteRecord)
        Me.rgRecords.Name = "rgRecords"
        Me.rgRecords.ShowCaptionButton = False
        Me.rgRecords.Text = "Records"
        '
        'rgDatabases
        '
        Me.rgDatabases.ItemLinks.Add(Me.rbDoctorDB)
        Me.rgDatabases.ItemLinks.Add(Me.rbInsuranceDB)
        Me.rgDatabases.Name = "rgDatabases"
        Me.rgDatabases.ShowCaptionButton = False
        Me.rgDatabases.Text = "Support Databases"
        '
        'rgPreview
        '
        Me.rgPreview.ItemLinks.Add(Me.rbPrintPreview)
        Me.rgPreview.Name = "rgPreview"
        Me.rgPreview.ShowCaptionButton = False
        Me.rgPreview.Text = "Preview"
        '
        'rgReport
        '
        Me.rgReport.ItemLinks.Add(Me.rmClaimsReports)
        Me.rgReport.ItemLinks.Add(Me.rbRptClaimCosts)
        Me.rgReport.Name = "rgReport"
        Me.rgReport.ShowCaptionButton = False
        Me.rgReport.Text = "Reports"
        '
        'rgFilters
        '
        Me.rgFilters.ItemLinks.Add(Me.rbFilterOpen)
        Me.rgFilters.ItemLinks.Add(Me.rbDefaultFilter)
        Me.rgFilters.Name = "rgFilters"
        Me.rgFilters.ShowCaptionButton = False
        Me.rgFilters.Text = "Filters"
        '
        'rgExit
        '
        Me.rgExit.ItemLinks.Add(Me.rbClose)
        Me.rgExit.Name = "rgExit"
        Me.rgExit.ShowCaptionButton = False
        Me.rgExit.Text = "Exit"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblRecordxOFx)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 645)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1000, 25)
        '
        'TabControl
        '
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 140)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedTabPage = Me.tabLookup
        Me.TabControl.Size = New System.Drawing.Size(1000, 505)
        Me.TabControl.TabIndex = 2
        Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabLookup, Me.tabDetails, Me.tabNotes})
        '
        'tabLookup
        '
        Me.tabLookup.Controls.Add(Me.GridControl1)
        Me.tabLookup.Name = "tabLookup"
        Me.tabLookup.Size = New System.Drawing.Size(994, 477)
        Me.tabLookup.Text = "Lookup"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.bsCompensation
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView2
        Me.GridControl1.MenuManager = Me.RibbonControl1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(994, 477)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'bsCompensation
        '
        Me.bsCompensation.DataMember = "Compensation"
        Me.bsCompensation.DataSource = Me.ObmeRelDataSet
        '
        'ObmeRelDataSet
        '
        Me.ObmeRelDataSet.DataSetName = "ObmeRelDataSet"
        Me.ObmeRelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colClaimID, Me.colIncidentID, Me.colIncReference, Me.colClaimNo, Me.colDateOpened, Me.colDateClosed, Me.colDateIncident, Me.colDateReported, Me.colCompleted, Me.colNotes, Me.colName, Me.colInjuries, Me.colEmployID, Me.colUser1, Me.colUser2, Me.colTotal})
        Me.GridView2.GridControl = Me.GridControl1
        Me.GridView2.Name = "GridView2"
        '
        'colClaimID
        '
        Me.colClaimID.FieldName = "ClaimID"
        Me.colClaimID.Name = "colClaimID"
        Me.colClaimID.OptionsColumn.AllowEdit = False
        '
        'colIncidentID
        '
        Me.colIncidentID.FieldName = "IncidentID"
        Me.colIncidentID.Name = "colIncidentID"
        Me.colIncidentID.OptionsColumn.AllowEdit = False
        '
        'colIncReference
        '
        Me.colIncReference.Caption = "Incident Reference"
        Me.colIncReference.FieldName = "IncReference"
        Me.colIncReference.Name = "colIncReference"
        Me.colIncReference.OptionsColumn.AllowEdit = False
        Me.colIncReference.Visible = True
        Me.colIncReference.VisibleIndex = 2
        Me.colIncReference.Width = 145
        '
        'colClaimNo
        '
        Me.colClaimNo.FieldName = "ClaimNo"
        Me.colClaimNo.Name = "colClaimNo"
        Me.colClaimNo.OptionsColumn.AllowEdit = False
        Me.colClaimNo.Visible = True
        Me.colClaimNo.VisibleIndex = 0
        Me.colClaimNo.Width = 139
        '
        'colDateOpened
        '
        Me.colDateOpened.Caption = "Date Opened"
        Me.colDateOpened.FieldName = "DateOpen"
        Me.colDateOpened.Name = "colDateOpened"
        Me.colDateOpened.OptionsColumn.AllowEdit = False
        Me.colDateOpened.Visible = True
        Me.colDateOpened.VisibleIndex = 1
        Me.colDateOpened.Width = 114
        '
        'colDateClosed
        '
        Me.colDateClosed.FieldName = "DateClosed"
        Me.colDateClosed.Name = "colDateClosed"
        Me.colDateClosed.OptionsColumn.AllowEdit = False
        Me.colDateClosed.Visible = True
        Me.colDateClosed.VisibleIndex = 4
        Me.colDateClosed.Width = 126
        '
        'colDateIncident
        '
        Me.colDateIncident.FieldName = "DateIncident"
        Me.colDateIncident.Name = "colDateIncident"
        Me.colDateIncident.OptionsColumn.AllowEdit = False
        '
        'colDateReported
        '
        Me.colDateReported.FieldName = "DateReported"
        Me.colDateReported.Name = "colDateReported"
        Me.colDateReported.OptionsColumn.AllowEdit = False
        '
        'colCompleted
        '
        Me.colCompleted.FieldName = "Completed"
        Me.colCompleted.Name = "colCompleted"
        Me.colCompleted.OptionsColumn.AllowEdit = False
        '
        'colNotes
        '
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        Me.colNotes.OptionsColumn.AllowEdit = False
        '
        'colName
        '
        Me.colName.FieldName = "Name"
        Me.colName.Name = "colName"
        Me.colName.OptionsColumn.AllowEdit = False
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 3
        Me.colName.Width = 180
        '
        'colInjuries
        '
        Me.colInjuries.FieldName = "Injuries"
        Me.colInjuries.Name = "colInjuries"
        Me.colInjuries.OptionsColumn.AllowEdit = False
        '
        'colEmployID
        '
        Me.colEmployID.FieldName = "EmployID"
        Me.colEmployID.Name = "colEmployID"
        Me.colEmployID.OptionsColumn.AllowEdit = False
        '
        'colUser1
        '
        Me.colUser1.FieldName = "User1"
        Me.colUser1.Name = "colUser1"
        Me.colUser1.OptionsColumn.AllowEdit = False
        '
        'colUser2
        '
        Me.colUser2.FieldName = "User2"
        Me.colUser2.Name = "colUser2"
        Me.colUser2.OptionsColumn.AllowEdit = False
        '
        'colTotal
        '
        Me.colTotal.FieldName = "Total"
        Me.colTotal.Name = "colTotal"
        Me.colTotal.OptionsColumn.AllowEdit = False
        Me.colTotal.Visible = True
        Me.colTotal.VisibleIndex = 5
        Me.colTotal.Width = 137
        '
        'tabDetails
        '
        Me.tabDetails.Controls.Add(Me.PanelControl1)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Size = New System.Drawing.Size(994, 477)
        Me.tabDetails.Text = "Details"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.XtraTabControl1)
        Me.PanelControl1.Controls.Add(Me.groupPayments)
        Me.PanelControl1.Controls.Add(Me.groupIncident)
        Me.PanelControl1.Location = New System.Drawing.Point(56, 16)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(835, 427)
        Me.PanelControl1.TabIndex = 0
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(119, 255)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tabSpecifics
        Me.XtraTabControl1.Size = New System.Drawing.Size(619, 155)
        Me.XtraTabControl1.TabIndex = 5
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabSpecifics, Me.tabMedical, Me.tabAttachments})
        '
        'tabSpecifics
        '
        Me.tabSpecifics.Controls.Add(Me.txtInsCarrier)
        Me.tabSpecifics.Controls.Add(Me.lblInsCarrier)
        Me.tabSpecifics.Controls.Add(Me.ckClaimClosed)
        Me.tabSpecifics.Controls.Add(Me.dateClosed)
        Me.tabSpecifics.Controls.Add(Me.LabelControl7)
        Me.tabSpecifics.Controls.Add(Me.dateOpened)
        Me.tabSpecifics.Controls.Add(Me.LabelControl6)
        Me.tabSpecifics.Controls.Add(Me.txtClaimNumber)
        Me.tabSpecifics.Controls.Add(Me.lblNumber)
        Me.tabSpecifics.Name = "tabSpecifics"
        Me.tabSpecifics.Size = New System.Drawing.Size(613, 127)
        Me.tabSpecifics.Text = "Claim Specifics"
        '
        'txtInsCarrier
        '
        Me.txtInsCarrier.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsCompensation, "CarrierID", True))
        Me.txtInsCarrier.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCompensation, "InsCarrier", True))
        Me.txtInsCarrier.Location = New System.Drawing.Point(412, 50)
        Me.txtInsCarrier.Name = "txtInsCarrier"
        Me.txtInsCarrier.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtInsCarrier.Properties.MaxLength = 50
        Me.txtInsCarrier.Size = New System.Drawing.Size(171, 20)
        Me.txtInsCarrier.TabIndex = 22
        '
        'lblInsCarrier
        '
        Me.lblInsCarrier.Location = New System.Drawing.Point(311, 53)
        Me.lblInsCarrier.Name = "lblInsCarrier"
        Me.lblInsCarrier.Size = New System.Drawing.Size(84, 13)
        Me.lblInsCarrier.TabIndex = 21
        Me.lblInsCarrier.Text = "Insurance Carrier"
        '
        'ckClaimClosed
        '
        Me.ckClaimClosed.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsCompensation, "Completed", True))
        Me.ckClaimClosed.Location = New System.Drawing.Point(261, 93)
        Me.ckClaimClosed.Name = "ckClaimClosed"
        Me.ckClaimClosed.Properties.Caption = "Claim Closed"
        Me.ckClaimClosed.Size = New System.Drawing.Size(86, 15)
        Me.ckClaimClosed.TabIndex = 20
        '
        'dateClosed
        '
        Me.dateClosed.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsCompensation, "DateClosed", True))
        Me.dateClosed.EditValue = Nothing
        Me.dateClosed.Location = New System.Drawing.Point(163, 50)
        Me.dateClosed.Name = "dateClosed"
        Me.dateClosed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateClosed.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateClosed.Size = New System.Drawing.Size(106, 20)
        Me.dateClosed.TabIndex = 19
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(33, 53)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(86, 13)
        Me.LabelControl7.TabIndex = 18
        Me.LabelControl7.Text = "Date Claim Closed"
        '
        'dateOpened
        '
        Me.dateOpened.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsCompensation, "DateOpen", True))
        Me.dateOpened.EditValue = Nothing
        Me.dateOpened.Location = New System.Drawing.Point(477, 18)
        Me.dateOpened.Name = "dateOpened"
        Me.dateOpened.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateOpened.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateOpened.Size = New System.Drawing.Size(106, 20)
        Me.dateOpened.TabIndex = 17
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(311, 21)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(92, 13)
        Me.LabelControl6.TabIndex = 16
        Me.LabelControl6.Text = "Date Claim Opened"
        '
        'txtClaimNumber
        '
        Me.txtClaimNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCompensation, "ClaimNo", True))
        Me.txtClaimNumber.Location = New System.Drawing.Point(163, 18)
        Me.txtClaimNumber.Name = "txtClaimNumber"
        Me.txtClaimNumber.Size = New System.Drawing.Size(106, 20)
        Me.txtClaimNumber.TabIndex = 15
        '
        'lblNumber
        '
        Me.lblNumber.Location = New System.Drawing.Point(33, 21)
        Me.lblNumber.Name = "lblNumber"
        Me.lblNumber.Size = New System.Drawing.Size(65, 13)
        Me.lblNumber.TabIndex = 14
        Me.lblNumber.Text = "Claim Number"
        '
        'tabMedical
        '
        Me.tabMedical.Controls.Add(Me.btnEditCondition)
        Me.tabMedical.Controls.Add(Me.txtLastCondition)
        Me.tabMedical.Controls.Add(Me.LabelControl10)
        Me.tabMedical.Controls.Add(Me.dateLastExamine)
        Me.tabMedical.Controls.Add(Me.LabelControl9)
        Me.tabMedical.Controls.Add(Me.txtPhysician)
        Me.tabMedical.Controls.Add(Me.LabelControl8)
        Me.tabMedical.Name = "tabMedical"
        Me.tabMedical.Size = New System.Drawing.Size(613, 127)
        Me.tabMedical.Text = "Medical"
        '
        'btnEditCondition
        '
        Me.btnEditCondition.Location = New System.Drawing.Point(487, 76)
        Me.btnEditCondition.Name = "btnEditCondition"
        Me.btnEditCondition.Size = New System.Drawing.Size(63, 23)
        Me.btnEditCondition.TabIndex = 22
        Me.btnEditCondition.Text = "Edit"
        '
        'txtLastCondition
        '
        Me.txtLastCondition.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCompensation, "ConditionLastExamined", True))
        Me.txtLastCondition.Location = New System.Drawing.Point(44, 62)
        Me.txtLastCondition.Name = "txtLastCondition"
        Me.txtLastCondition.Size = New System.Drawing.Size(415, 51)
        Me.txtLastCondition.TabIndex = 21
        Me.txtLastCondition.UseOptimizedRendering = True
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(44, 43)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(209, 13)
        Me.LabelControl10.TabIndex = 20
        Me.LabelControl10.Text = "Condition of Employee when last examined:"
        '
        'dateLastExamine
        '
        Me.dateLastExamine.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsCompensation, "DateLastExamined", True))
        Me.dateLastExamine.EditValue = Nothing
        Me.dateLastExamine.Location = New System.Drawing.Point(485, 11)
        Me.dateLastExamine.Name = "dateLastExamine"
        Me.dateLastExamine.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateLastExamine.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateLastExamine.Size = New System.Drawing.Size(100, 20)
        Me.dateLastExamine.TabIndex = 19
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(336, 14)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(123, 13)
        Me.LabelControl9.TabIndex = 18
        Me.LabelControl9.Text = "Date  of Last Examination"
        '
        'txtPhysician
        '
        Me.txtPhysician.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCompensation, "Doctor", True))
        Me.txtPhysician.Location = New System.Drawing.Point(154, 11)
        Me.txtPhysician.Name = "txtPhysician"
        Me.txtPhysician.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtPhysician.Size = New System.Drawing.Size(166, 20)
        Me.txtPhysician.TabIndex = 17
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(44, 14)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(94, 13)
        Me.LabelControl8.TabIndex = 16
        Me.LabelControl8.Text = "Attending Physician"
        '
        'tabAttachments
        '
        Me.tabAttachments.Controls.Add(Me.btnOpenAttachment)
        Me.tabAttachments.Controls.Add(Me.btnEditAttachment)
        Me.tabAttachments.Controls.Add(Me.dataAttachments)
        Me.tabAttachments.Controls.Add(Me.gridAttachments)
        Me.tabAttachments.Name = "tabAttachments"
        Me.tabAttachments.Size = New System.Drawing.Size(613, 127)
        Me.tabAttachments.Text = "Attachments"
        '
        'btnOpenAttachment
        '
        Me.btnOpenAttachment.Location = New System.Drawing.Point(393, 63)
        Me.btnOpenAttachment.Name = "btnOpenAttachment"
        Me.btnOpenAttachment.Size = New System.Drawing.Size(205, 22)
        ToolTipTitleItem4.Text = "Open Link"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Opens the attachment with it's default program"
        SuperToolTip6.Items.Add(ToolTipTitleItem4)
        SuperToolTip6.Items.Add(ToolTipItem3)
        Me.btnOpenAttachment.SuperTip = SuperToolTip6
        Me.btnOpenAttachment.TabIndex = 37
        Me.btnOpenAttachment.Text = "Open Link"
        '
        'btnEditAttachment
        '
        Me.btnEditAttachment.Location = New System.Drawing.Point(393, 37)
        Me.btnEditAttachment.Name = "btnEditAttachment"
        Me.btnEditAttachment.Size = New System.Drawing.Size(205, 22)
        ToolTipTitleItem5.Text = "Edit Link"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Allows you to edit the attachment's path"
        SuperToolTip7.Items.Add(ToolTipTitleItem5)
        SuperToolTip7.Items.Add(ToolTipItem4)
        Me.btnEditAttachment.SuperTip = SuperToolTip7
        Me.btnEditAttachment.TabIndex = 36
        Me.btnEditAttachment.Text = "Edit Link"
        '
        'dataAttachments
        '
        Me.dataAttachments.DataSource = Me.bsAttachments
        Me.dataAttachments.Location = New System.Drawing.Point(393, 14)
        Me.dataAttachments.Name = "dataAttachments"
        Me.dataAttachments.Size = New System.Drawing.Size(205, 19)
        Me.dataAttachments.TabIndex = 35
        Me.dataAttachments.Text = "DataNavigator2"
        '
        'bsAttachments
        '
        Me.bsAttachments.DataMember = "Attachments"
        Me.bsAttachments.DataSource = Me.ObmeRelDataSet
        '
        'gridAttachments
        '
        Me.gridAttachments.DataSource = Me.bsAttachments
        Me.gridAttachments.Location = New System.Drawing.Point(15, 14)
        Me.gridAttachments.MainView = Me.GridView3
        Me.gridAttachments.MenuManager = Me.RibbonControl1
        Me.gridAttachments.Name = "gridAttachments"
        Me.gridAttachments.Size = New System.Drawing.Size(359, 104)
        Me.gridAttachments.TabIndex = 26
        Me.gridAttachments.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAttachID, Me.colParentID, Me.colModule, Me.colLink, Me.colAttType, Me.colDescription2})
        Me.GridView3.GridControl = Me.gridAttachments
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'colAttachID
        '
        Me.colAttachID.FieldName = "AttachID"
        Me.colAttachID.Name = "colAttachID"
        '
        'colParentID
        '
        Me.colParentID.FieldName = "ParentID"
        Me.colParentID.Name = "colParentID"
        '
        'colModule
        '
        Me.colModule.FieldName = "Module"
        Me.colModule.Name = "colModule"
        '
        'colLink
        '
        Me.colLink.FieldName = "Link"
        Me.colLink.Name = "colLink"
        '
        'colAttType
        '
        Me.colAttType.FieldName = "AttType"
        Me.colAttType.Name = "colAttType"
        '
        'colDescription2
        '
        Me.colDescription2.FieldName = "Description"
        Me.colDescription2.Name = "colDescription2"
        Me.colDescription2.Visible = True
        Me.colDescription2.VisibleIndex = 0
        '
        'groupPayments
        '
        Me.groupPayments.Controls.Add(Me.txtClaimAmount)
        Me.groupPayments.Controls.Add(Me.btnUpdateTotal)
        Me.groupPayments.Controls.Add(Me.dataClaims)
        Me.groupPayments.Controls.Add(Me.gridPayments)
        Me.groupPayments.Location = New System.Drawing.Point(119, 102)
        Me.groupPayments.Name = "groupPayments"
        Me.groupPayments.Size = New System.Drawing.Size(608, 147)
        Me.groupPayments.TabIndex = 3
        Me.groupPayments.Text = "Activities History"
        '
        'txtClaimAmount
        '
        Me.txtClaimAmount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCompensation, "Total", True))
        Me.txtClaimAmount.Location = New System.Drawing.Point(457, 119)
        Me.txtClaimAmount.Name = "txtClaimAmount"
        Me.txtClaimAmount.Size = New System.Drawing.Size(94, 20)
        Me.txtClaimAmount.TabIndex = 9
        '
        'btnUpdateTotal
        '
        Me.btnUpdateTotal.Location = New System.Drawing.Point(357, 119)
        Me.btnUpdateTotal.Name = "btnUpdateTotal"
        Me.btnUpdateTotal.Size = New System.Drawing.Size(75, 19)
        Me.btnUpdateTotal.TabIndex = 8
        Me.btnUpdateTotal.Text = "Update Total"
        '
        'dataClaims
        '
        Me.dataClaims.DataSource = Me.bsCompCosts
        Me.dataClaims.Location = New System.Drawing.Point(58, 119)
        Me.dataClaims.Name = "dataClaims"
        Me.dataClaims.Size = New System.Drawing.Size(186, 19)
        Me.dataClaims.TabIndex = 7
        Me.dataClaims.Text = "DataNavigator1"
        '
        'bsCompCosts
        '
        Me.bsCompCosts.DataMember = "CompCosts"
        Me.bsCompCosts.DataSource = Me.ObmeRelDataSet
        '
        'gridPayments
        '
        Me.gridPayments.DataSource = Me.bsCompCosts
        Me.gridPayments.Location = New System.Drawing.Point(58, 25)
        Me.gridPayments.MainView = Me.GridView1
        Me.gridPayments.Name = "gridPayments"
        Me.gridPayments.Size = New System.Drawing.Size(493, 88)
        Me.gridPayments.TabIndex = 6
        Me.gridPayments.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCostID, Me.colClaimID1, Me.colAmount, Me.colDate, Me.colMemo})
        Me.GridView1.GridControl = Me.gridPayments
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colCostID
        '
        Me.colCostID.FieldName = "CostID"
        Me.colCostID.Name = "colCostID"
        '
        'colClaimID1
        '
        Me.colClaimID1.FieldName = "ClaimID"
        Me.colClaimID1.Name = "colClaimID1"
        '
        'colAmount
        '
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.Name = "colAmount"
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 2
        Me.colAmount.Width = 92
        '
        'colDate
        '
        Me.colDate.Caption = "Date"
        Me.colDate.FieldName = "RecDate"
        Me.colDate.Name = "colDate"
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 0
        Me.colDate.Width = 77
        '
        'colMemo
        '
        Me.colMemo.Caption = "Memo"
        Me.colMemo.FieldName = "recMemo"
        Me.colMemo.Name = "colMemo"
        Me.colMemo.Visible = True
        Me.colMemo.VisibleIndex = 1
        Me.colMemo.Width = 303
        '
        'groupIncident
        '
        Me.groupIncident.Controls.Add(Me.dateIncident)
        Me.groupIncident.Controls.Add(Me.txtIncReference)
        Me.groupIncident.Controls.Add(Me.lblReference)
        Me.groupIncident.Controls.Add(Me.LabelControl3)
        Me.groupIncident.Controls.Add(Me.txtInjuries)
        Me.groupIncident.Controls.Add(Me.LabelControl2)
        Me.groupIncident.Controls.Add(Me.txtEmployeeName)
        Me.groupIncident.Controls.Add(Me.LabelControl1)
        Me.groupIncident.Location = New System.Drawing.Point(119, 12)
        Me.groupIncident.Name = "groupIncident"
        Me.groupIncident.Size = New System.Drawing.Size(609, 85)
        Me.groupIncident.TabIndex = 2
        Me.groupIncident.Text = "Incident Summary"
        '
        'dateIncident
        '
        Me.dateIncident.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsCompensation, "DateIncident", True))
        Me.dateIncident.EditValue = Nothing
        Me.dateIncident.Location = New System.Drawing.Point(486, 25)
        Me.dateIncident.Name = "dateIncident"
        Me.dateIncident.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateIncident.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateIncident.Properties.ReadOnly = True
        Me.dateIncident.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.dateIncident.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.dateIncident.Size = New System.Drawing.Size(100, 20)
        Me.dateIncident.TabIndex = 9
        '
        'txtIncReference
        '
        Me.txtIncReference.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsCompensation, "IncReference", True))
        Me.txtIncReference.Location = New System.Drawing.Point(486, 51)
        Me.txtIncReference.Name = "txtIncReference"
        Me.txtIncReference.Properties.ReadOnly = True
        Me.txtIncReference.Size = New System.Drawing.Size(100, 20)
        Me.txtIncReference.TabIndex = 7
        '
        'lblReference
        '
        Me.lblReference.Location = New System.Drawing.Point(382, 51)
        Me.lblReference.Name = "lblReference"
        Me.lblReference.Size = New System.Drawing.Size(50, 13)
        Me.lblReference.TabIndex = 6
        Me.lblReference.Text = "Reference"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(382, 28)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(78, 13)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Date of Incident"
        '
        'txtInjuries
        '
        Me.txtInjuries.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsCompensation, "Injuries", True))
        Me.txtInjuries.Location = New System.Drawing.Point(122, 51)
        Me.txtInjuries.Name = "txtInjuries"
        Me.txtInjuries.Properties.ReadOnly = True
        Me.txtInjuries.Size = New System.Drawing.Size(235, 20)
        Me.txtInjuries.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(16, 51)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(85, 13)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Nature of Injuries"
        '
        'txtEmployeeName
        '
        Me.txtEmployeeName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCompensation, "Name", True))
        Me.txtEmployeeName.Location = New System.Drawing.Point(122, 25)
        Me.txtEmployeeName.Name = "txtEmployeeName"
        Me.txtEmployeeName.Properties.ReadOnly = True
        Me.txtEmployeeName.Size = New System.Drawing.Size(235, 20)
        Me.txtEmployeeName.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(16, 25)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Employee Name"
        '
        'tabNotes
        '
        Me.tabNotes.Controls.Add(Me.groupNotes)
        Me.tabNotes.Name = "tabNotes"
        Me.tabNotes.Size = New System.Drawing.Size(994, 477)
        Me.tabNotes.Text = "Notes"
        '
        'groupNotes
        '
        Me.groupNotes.Controls.Add(Me.txtNotes)
        Me.groupNotes.Controls.Add(Me.btnEdit)
        Me.groupNotes.Location = New System.Drawing.Point(129, 21)
        Me.groupNotes.Name = "groupNotes"
        Me.groupNotes.Size = New System.Drawing.Size(711, 401)
        Me.groupNotes.TabIndex = 0
        Me.groupNotes.Text = "Claim Notes"
        '
        'txtNotes
        '
        Me.txtNotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsCompensation, "Notes", True))
        Me.txtNotes.Location = New System.Drawing.Point(35, 63)
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtNotes.Size = New System.Drawing.Size(638, 320)
        Me.txtNotes.TabIndex = 2
        '
        'btnEdit
        '
        Me.btnEdit.Location = New System.Drawing.Point(537, 26)
        Me.btnEdit.Name = "btnEdit"
        Me.btnEdit.Size = New System.Drawing.Size(92, 23)
        Me.btnEdit.TabIndex = 1
        Me.btnEdit.Text = "Edit"
        '
        'taCompensation
        '
        Me.taCompensation.ClearBeforeFill = True
        '
        'taCompCosts
        '
        Me.taCompCosts.ClearBeforeFill = True
        '
        'taAttachments
        '
        Me.taAttachments.ClearBeforeFill = True
        '
        'gridPopupMenu
        '
        Me.gridPopupMenu.ItemLinks.Add(Me.rbGridPrint)
        Me.gridPopupMenu.ItemLinks.Add(Me.rbGridSave)
        Me.gridPopupMenu.ItemLinks.Add(Me.rbGridReset)
        Me.gridPopupMenu.Name = "gridPopupMenu"
        Me.gridPopupMenu.Ribbon = Me.RibbonControl1
        '
        'ucCompensation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "ucCompensation"
        Me.Size = New System.Drawing.Size(1000, 670)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.tabLookup.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCompensation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDetails.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tabSpecifics.ResumeLayout(False)
        Me.tabSpecifics.PerformLayout()
        CType(Me.txtInsCarrier.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckClaimClosed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateClosed.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateClosed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateOpened.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateOpened.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClaimNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabMedical.ResumeLayout(False)
        Me.tabMedical.PerformLayout()
        CType(Me.txtLastCondition.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateLastExamine.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateLastExamine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhysician.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAttachments.ResumeLayout(False)
        CType(Me.bsAttachments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridAttachments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupPayments, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupPayments.ResumeLayout(False)
        CType(Me.txtClaimAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsCompCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridPayments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupIncident, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupIncident.ResumeLayout(False)
        Me.groupIncident.PerformLayout()
        CType(Me.dateIncident.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateIncident.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncReference.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInjuries.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmployeeName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabNotes.ResumeLayout(False)
        CType(Me.groupNotes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupNotes.ResumeLayout(False)
        Me.groupNotes.PerformLayout()
        CType(Me.C1SpellChecker1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridPopupMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
