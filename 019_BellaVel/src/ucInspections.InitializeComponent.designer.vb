Partial Class ucInspections
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucInspections))
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu()
        Me.rmPrintOptions = New DevExpress.XtraBars.BarSubItem()
        Me.rbPrintInspection = New DevExpress.XtraBars.BarButtonItem()
        Me.rbQuicKAssignPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPrintPreview = New DevExpress.XtraBars.BarButtonItem()
        Me.rmDatabases = New DevExpress.XtraBars.BarSubItem()
        Me.rbPurgeDates = New DevExpress.XtraBars.BarButtonItem()
        Me.rmGridOptions = New DevExpress.XtraBars.BarSubItem()
        Me.rbGridPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGridSave = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGridReset = New DevExpress.XtraBars.BarButtonItem()
        Me.rbClose = New DevExpress.XtraBars.BarButtonItem()
        Me.smallImages = New System.Windows.Forms.ImageList()
        Me.rbDBMoveFirst = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMovePrevious = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMoveNext = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMoveLast = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBAddNew = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBSaveChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBCancelChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.rbAddNew = New DevExpress.XtraBars.BarButtonItem()
        Me.rbSaveChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.rbEditInspection = New DevExpress.XtraBars.BarButtonItem()
        Me.rbFilterNotGenerated = New DevExpress.XtraBars.BarButtonItem()
        Me.rbFilterDefault = New DevExpress.XtraBars.BarButtonItem()
        Me.rbInspectReport = New DevExpress.XtraBars.BarButtonItem()
        Me.lblRecordxOFx = New DevExpress.XtraBars.BarStaticItem()
        Me.lblCurrentRecord = New DevExpress.XtraBars.BarStaticItem()
        Me.rbFilterWizard = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGenerate = New DevExpress.XtraBars.BarButtonItem()
        Me.rmHelp = New DevExpress.XtraBars.BarSubItem()
        Me.rbHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.rbBrowseHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.largeImages = New System.Windows.Forms.ImageList()
        Me.pageHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgRecords = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgGenerate = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgEdit = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgReports = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgClose = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpFilters = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgFilters = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.TabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.tabLookup = New DevExpress.XtraTab.XtraTabPage()
        Me.gridLookup = New DevExpress.XtraGrid.GridControl()
        Me.bsInspections = New System.Windows.Forms.BindingSource()
        Me.ObmeRelDataSet = New BellaVel.ObmeRelDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colInspectionID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStartDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateInspected = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRecurranceInfo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRecurrXX = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComments = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGenerated = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassification = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInspector1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInspector2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInspector3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btEditComments = New DevExpress.XtraEditors.SimpleButton()
        Me.txtReference = New DevExpress.XtraEditors.TextEdit()
        Me.btnEditInspections = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelectInspections = New DevExpress.XtraEditors.SimpleButton()
        Me.btnInspector3 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnInspector2 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnInspector1 = New DevExpress.XtraEditors.SimpleButton()
        Me.btnLocation = New DevExpress.XtraEditors.SimpleButton()
        Me.btnClassification = New DevExpress.XtraEditors.SimpleButton()
        Me.txtGroup = New DevExpress.XtraEditors.TextEdit()
        Me.txtInspect3 = New DevExpress.XtraEditors.TextEdit()
        Me.txtInspect2 = New DevExpress.XtraEditors.TextEdit()
        Me.txtComments = New DevExpress.XtraEditors.MemoEdit()
        Me.txtInspect1 = New DevExpress.XtraEditors.TextEdit()
        Me.dateInspected = New DevExpress.XtraEditors.DateEdit()
        Me.cboStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ckRegenerate = New DevExpress.XtraEditors.CheckEdit()
        Me.spinXXCriteria = New DevExpress.XtraEditors.SpinEdit()
        Me.cboFrequency = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.dateScheduleStart = New DevExpress.XtraEditors.DateEdit()
        Me.txtDescription = New DevExpress.XtraEditors.TextEdit()
        Me.cboClassification = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboLocation = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.groupDescription = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblDescription = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.Reference = New DevExpress.XtraLayout.LayoutControlItem()
        Me.groupSchedule = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblScheduleStart = New DevExpress.XtraLayout.LayoutControlItem()
        Me.groupRecurrance = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblFrequency = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblXXCriteria = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.groupStatus = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblStatus = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblDateInspected = New DevExpress.XtraLayout.LayoutControlItem()
        Me.groupAssignments = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblClassification = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblLocation = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.groupInspectors = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblInspect1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblInspect2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblInspect3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.groupComments = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblComments = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.groupInspectionGroup = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblGroup = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.taInspections = New BellaVel.ObmeRelDataSetTableAdapters.InspectionsTableAdapter()
        Me.GridPopupMenu = New DevExpress.XtraBars.PopupMenu()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.tabLookup.SuspendLayout()
        CType(Me.gridLookup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsInspections, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDetails.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtReference.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroup.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInspect3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInspect2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInspect1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateInspected.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateInspected.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckRegenerate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinXXCriteria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboFrequency.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateScheduleStart.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateScheduleStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboClassification.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboLocation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Reference, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblScheduleStart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupRecurrance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblFrequency, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblXXCriteria, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDateInspected, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupAssignments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblClassification, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupInspectors, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblInspect1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblInspect2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblInspect3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupComments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblComments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupInspectionGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridPopupMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ApplicationButtonDropDownControl = Me.ApplicationMenu1
        Me.RibbonControl1.ApplicationButtonText = "File"
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.smallImages
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.rbDBMoveFirst, Me.rbDBMovePrevious, Me.rbDBMoveNext, Me.rbDBMoveLast, Me.rbDBAddNew, Me.rbDBDelete, Me.rbDBSaveChanges, Me.rbDBCancelChanges, Me.rbAddNew, Me.rbSaveChanges, Me.rbEditInspection, Me.rbFilterNotGenerated, Me.rbFilterDefault, Me.rbInspectReport, Me.rbClose, Me.lblRecordxOFx, Me.lblCurrentRecord, Me.rbPrintInspection, Me.rbQuicKAssignPrint, Me.rbPrintPreview, Me.rmPrintOptions, Me.rbFilterWizard, Me.rbGenerate, Me.rbPurgeDates, Me.rmDatabases, Me.rmGridOptions, Me.rbGridPrint, Me.rbGridSave, Me.rbGridReset, Me.rmHelp, Me.rbHelp, Me.rbBrowseHelp})
        Me.RibbonControl1.LargeImages = Me.largeImages
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 33
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.PageHeaderItemLinks.Add(Me.rmHelp)
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.pageHome, Me.rpFilters})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControl1.Size = New System.Drawing.Size(1000, 140)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveFirst)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMovePrevious)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveNext)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveLast)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBAddNew, True)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBDelete)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBSaveChanges, True)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBCancelChanges)
        '
        'ApplicationMenu1
        '
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmPrintOptions)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmDatabases)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmGridOptions)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rbClose)
        Me.ApplicationMenu1.Name = "ApplicationMenu1"
        Me.ApplicationMenu1.Ribbon = Me.RibbonControl1
        '
        'rmPrintOptions
        '
        Me.rmPrintOptions.Caption = "Print Options"
        Me.rmPrintOptions.Description = "Provides for various print options"
        Me.rmPrintOptions.Id = 21
        Me.rmPrintOptions.LargeImageIndex = 8
        Me.rmPrintOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintInspection), New DevExpress.XtraBars.LinkPersistInfo(Me.rbQuicKAssignPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintPreview)})
        Me.rmPrintOptions.Name = "rmPrintOptions"
        '
        'rbPrintInspection
        '
        Me.rbPrintInspection.Caption = "Print Inspection"
        Me.rbPrintInspection.Description = "Select a printer, number of copies, and other options prior to printing"
        Me.rbPrintInspection.Id = 18
        Me.rbPrintInspection.LargeImageIndex = 9
        Me.rbPrintInspection.Name = "rbPrintInspection"
        '
        'rbQuicKAssignPrint
        '
        Me.rbQuicKAssignPrint.Caption = "QuicKAssign Print"
        Me.rbQuicKAssignPrint.Description = "Sends a copy of the document directly to the printer"
        Me.rbQuicKAssignPrint.Id = 19
        Me.rbQuicKAssignPrint.LargeImageIndex = 11
        Me.rbQuicKAssignPrint.Name = "rbQuicKAssignPrint"
        '
        'rbPrintPreview
        '
        Me.rbPrintPreview.Caption = "Print Preview"
        Me.rbPrintPreview.Description = "Allows you to preview the document prior to printing"
        Me.rbPrintPreview.Id = 20
        Me.rbPrintPreview.LargeImageIndex = 10
        Me.rbPrintPreview.Name = "rbPrintPreview"
        '
        'rmDatabases
        '
        Me.rmDatabases.Caption = "Database Options"
        Me.rmDatabases.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmDatabases.Description = "Provides option as it relates to the database"
        Me.rmDatabases.Id = 25
        Me.rmDatabases.LargeImageIndex = 19
        Me.rmDatabases.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbPurgeDates)})
        Me.rmDatabases.Name = "rmDatabases"
        '
        'rbPurgeDates
        '
        Me.rbPurgeDates.Caption = "Purge Date Range"
        Me.rbPurgeDates.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbPurgeDates.Description = "Purges a date range of completed inspections"
        Me.rbPurgeDates.Id = 24
        Me.rbPurgeDates.LargeImageIndex = 14
        Me.rbPurgeDates.Name = "rbPurgeDates"
        '
        'rmGridOptions
        '
        Me.rmGridOptions.Caption = "Main Grid Options"
        Me.rmGridOptions.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmGridOptions.Description = "Allows you to save the current layout or pront the grid"
        Me.rmGridOptions.Id = 26
        Me.rmGridOptions.ImageIndex = 10
        Me.rmGridOptions.LargeImageIndex = 15
        Me.rmGridOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridSave), New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridReset)})
        Me.rmGridOptions.Name = "rmGridOptions"
        '
        'rbGridPrint
        '
        Me.rbGridPrint.Caption = "Print Lookup Grid"
        Me.rbGridPrint.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbGridPrint.Description = "Provides a print preview of the current lookup grid"
        Me.rbGridPrint.Id = 27
        Me.rbGridPrint.ImageIndex = 11
        Me.rbGridPrint.LargeImageIndex = 16
        Me.rbGridPrint.Name = "rbGridPrint"
        '
        'rbGridSave
        '
        Me.rbGridSave.Caption = "Save Grid Layout"
        Me.rbGridSave.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbGridSave.Description = "Saves the current grid layout to be reopened on next load "
        Me.rbGridSave.Id = 28
        Me.rbGridSave.ImageIndex = 9
        Me.rbGridSave.LargeImageIndex = 17
        Me.rbGridSave.Name = "rbGridSave"
        '
        'rbGridReset
        '
        Me.rbGridReset.Caption = "Reset Grid Layout"
        Me.rbGridReset.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbGridReset.Description = "Reset the lookup grid to default settings"
        Me.rbGridReset.Id = 29
        Me.rbGridReset.ImageIndex = 8
        Me.rbGridReset.LargeImageIndex = 18
        Me.rbGridReset.Name = "rbGridReset"
        '
        'rbClose
        '
        Me.rbClose.Caption = "Close"
        Me.rbClose.Description = "Closes this component"
        Me.rbClose.Id = 15
        Me.rbClose.LargeImageIndex = 7
        Me.rbClose.Name = "rbClose"
        '
        'smallImages
        '
        Me.smallImages.ImageStream = CType(resources.GetObject("smallImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.smallImages.TransparentColor = System.Drawing.Color.Transparent
        Me.smallImages.Images.SetKeyName(0, "cancel16_h.png")
        Me.smallImages.Images.SetKeyName(1, "delete16_h.png")
        Me.smallImages.Images.SetKeyName(2, "blue_first16_h.png")
        Me.smallImages.Images.SetKeyName(3, "insert16_h.png")
        Me.smallImages.Images.SetKeyName(4, "blue_last16_h.png")
        Me.smallImages.Images.SetKeyName(5, "next16_h.png")
        Me.smallImages.Images.SetKeyName(6, "post16_h.png")
        Me.smallImages.Images.SetKeyName(7, "previous16_h.png")
        Me.smallImages.Images.SetKeyName(8, "table_reset16h.png")
        Me.smallImages.Images.SetKeyName(9, "table_save16h.png")
        Me.smallImages.Images.SetKeyName(10, "tableOptions16.png")
        Me.smallImages.Images.SetKeyName(11, "tablePrint16h.png")
        Me.smallImages.Images.SetKeyName(12, "_Help_16h.png")
        Me.smallImages.Images.SetKeyName(13, "_Help16h.png")
        '
        'rbDBMoveFirst
        '
        Me.rbDBMoveFirst.Caption = "Move First"
        Me.rbDBMoveFirst.Id = 1
        Me.rbDBMoveFirst.ImageIndex = 2
        Me.rbDBMoveFirst.LargeImageIndex = 8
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
        Me.rbDBDelete.Caption = "Delete"
        Me.rbDBDelete.Id = 6
        Me.rbDBDelete.ImageIndex = 1
        Me.rbDBDelete.Name = "rbDBDelete"
        '
        'rbDBSaveChanges
        '
        Me.rbDBSaveChanges.Caption = "Post Changes"
        Me.rbDBSaveChanges.Id = 7
        Me.rbDBSaveChanges.ImageIndex = 6
        Me.rbDBSaveChanges.Name = "rbDBSaveChanges"
        '
        'rbDBCancelChanges
        '
        Me.rbDBCancelChanges.Caption = "Cancel Changes"
        Me.rbDBCancelChanges.Id = 8
        Me.rbDBCancelChanges.ImageIndex = 0
        Me.rbDBCancelChanges.Name = "rbDBCancelChanges"
        '
        'rbAddNew
        '
        Me.rbAddNew.Caption = "Add New"
        Me.rbAddNew.Id = 9
        Me.rbAddNew.LargeImageIndex = 0
        Me.rbAddNew.Name = "rbAddNew"
        '
        'rbSaveChanges
        '
        Me.rbSaveChanges.Caption = "Save Changes"
        Me.rbSaveChanges.Id = 10
        Me.rbSaveChanges.LargeImageIndex = 3
        Me.rbSaveChanges.Name = "rbSaveChanges"
        '
        'rbEditInspection
        '
        Me.rbEditInspection.Caption = "Edit Inspections"
        Me.rbEditInspection.Id = 11
        Me.rbEditInspection.LargeImageIndex = 1
        Me.rbEditInspection.Name = "rbEditInspection"
        '
        'rbFilterNotGenerated
        '
        Me.rbFilterNotGenerated.Caption = "Not Regenerated"
        Me.rbFilterNotGenerated.Id = 12
        Me.rbFilterNotGenerated.LargeImageIndex = 5
        Me.rbFilterNotGenerated.Name = "rbFilterNotGenerated"
        '
        'rbFilterDefault
        '
        Me.rbFilterDefault.Caption = "Default Filter"
        Me.rbFilterDefault.Id = 13
        Me.rbFilterDefault.LargeImageIndex = 6
        Me.rbFilterDefault.Name = "rbFilterDefault"
        '
        'rbInspectReport
        '
        Me.rbInspectReport.Caption = "Inspections Report"
        Me.rbInspectReport.Id = 14
        Me.rbInspectReport.LargeImageIndex = 2
        Me.rbInspectReport.Name = "rbInspectReport"
        '
        'lblRecordxOFx
        '
        Me.lblRecordxOFx.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lblRecordxOFx.Caption = "No current record"
        Me.lblRecordxOFx.Id = 16
        Me.lblRecordxOFx.Name = "lblRecordxOFx"
        Me.lblRecordxOFx.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblCurrentRecord
        '
        Me.lblCurrentRecord.Caption = "No current record"
        Me.lblCurrentRecord.Id = 17
        Me.lblCurrentRecord.Name = "lblCurrentRecord"
        Me.lblCurrentRecord.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'rbFilterWizard
        '
        Me.rbFilterWizard.Caption = "Filter Wizard"
        Me.rbFilterWizard.Id = 22
        Me.rbFilterWizard.LargeImageIndex = 12
        Me.rbFilterWizard.Name = "rbFilterWizard"
        '
        'rbGenerate
        '
        Me.rbGenerate.Caption = "Generate Inspections"
        Me.rbGenerate.Id = 23
        Me.rbGenerate.LargeImageIndex = 13
        Me.rbGenerate.Name = "rbGenerate"
        '
        'rmHelp
        '
        Me.rmHelp.Caption = "Help"
        Me.rmHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmHelp.Id = 30
        Me.rmHelp.ImageIndex = 12
        Me.rmHelp.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbHelp), New DevExpress.XtraBars.LinkPersistInfo(Me.rbBrowseHelp)})
        Me.rmHelp.Name = "rmHelp"
        '
        'rbHelp
        '
        Me.rbHelp.Caption = "Module Help"
        Me.rbHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbHelp.Id = 31
        Me.rbHelp.ImageIndex = 12
        Me.rbHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.rbHelp.Name = "rbHelp"
        '
        'rbBrowseHelp
        '
        Me.rbBrowseHelp.Caption = "Browse Help Files"
        Me.rbBrowseHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbBrowseHelp.Id = 32
        Me.rbBrowseHelp.ImageIndex = 13
        Me.rbBrowseHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys))
        Me.rbBrowseHelp.Name = "rbBrowseHelp"
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "Inspect_Add_32h.png")
        Me.largeImages.Images.SetKeyName(1, "Inspect_Edit_32h.png")
        Me.largeImages.Images.SetKeyName(2, "Report_Wizard_32h.png")
        Me.largeImages.Images.SetKeyName(3, "Inspect_Save_32h.png")
        Me.largeImages.Images.SetKeyName(4, "Inspect_Select_32h.png")
        Me.largeImages.Images.SetKeyName(5, "checkbox32h.png")
        Me.largeImages.Images.SetKeyName(6, "SortAndFilter32h.png")
        Me.largeImages.Images.SetKeyName(7, "CloseHeaderAndFooter_32x32h.png")
        Me.largeImages.Images.SetKeyName(8, "Print32.png")
        Me.largeImages.Images.SetKeyName(9, "PrintDialog_32x32h.png")
        Me.largeImages.Images.SetKeyName(10, "Preview_32x32h.png")
        Me.largeImages.Images.SetKeyName(11, "Print_32x32h.png")
        Me.largeImages.Images.SetKeyName(12, "2Work_Filter_Wizard_32h.png")
        Me.largeImages.Images.SetKeyName(13, "Inspections_32h.png")
        Me.largeImages.Images.SetKeyName(14, "Purge_Dates 32h.png")
        Me.largeImages.Images.SetKeyName(15, "table_options32h.png")
        Me.largeImages.Images.SetKeyName(16, "table_print32h.png")
        Me.largeImages.Images.SetKeyName(17, "table_save32h.png")
        Me.largeImages.Images.SetKeyName(18, "table-undo32h.png")
        Me.largeImages.Images.SetKeyName(19, "data32h.png")
        '
        'pageHome
        '
        Me.pageHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgRecords, Me.rgGenerate, Me.rgEdit, Me.rgReports, Me.rgClose})
        Me.pageHome.Name = "pageHome"
        Me.pageHome.Text = "Safety Inspections"
        '
        'rgRecords
        '
        Me.rgRecords.ItemLinks.Add(Me.rbAddNew)
        Me.rgRecords.ItemLinks.Add(Me.rbSaveChanges)
        Me.rgRecords.Name = "rgRecords"
        Me.rgRecords.ShowCaptionButton = False
        Me.rgRecords.Text = "Records"
        '
        'rgGenerate
        '
        Me.rgGenerate.ItemLinks.Add(Me.rbGenerate)
        Me.rgGenerate.Name = "rgGenerate"
        Me.rgGenerate.ShowCaptionButton = False
        Me.rgGenerate.Text = "Generate"
        '
        'rgEdit
        '
        Me.rgEdit.ItemLinks.Add(Me.rbEditInspection)
        Me.rgEdit.Name = "rgEdit"
        Me.rgEdit.ShowCaptionButton = False
        Me.rgEdit.Text = "Edit"
        '
        'rgReports
        '
        Me.rgReports.ItemLinks.Add(Me.rbInspectReport)
        Me.rgReports.Name = "rgReports"
        Me.rgReports.ShowCaptionButton = False
        Me.rgReports.Text = "Report"
        '
        'rgClose
        '
        Me.rgClose.ItemLinks.Add(Me.rbClose)
        Me.rgClose.Name = "rgClose"
        Me.rgClose.ShowCaptionButton = False
        Me.rgClose.Text = "Exit"
        '
        'rpFilters
        '
        Me.rpFilters.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgFilters})
        Me.rpFilters.Name = "rpFilters"
        Me.rpFilters.Text = "Filters"
        '
        'rgFilters
        '
        Me.rgFilters.ItemLinks.Add(Me.rbFilterWizard)
        Me.rgFilters.ItemLinks.Add(Me.rbFilterNotGenerated)
        Me.rgFilters.ItemLinks.Add(Me.rbFilterDefault)
        Me.rgFilters.Name = "rgFilters"
        Me.rgFilters.ShowCaptionButton = False
        Me.rgFilters.Text = "Filters"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblRecordxOFx)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblCurrentRecord)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 635)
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
        Me.TabControl.Size = New System.Drawing.Size(1000, 495)
        Me.TabControl.TabIndex = 2
        Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabLookup, Me.tabDetails})
        '
        'tabLookup
        '
        Me.tabLookup.Controls.Add(Me.gridLookup)
        Me.tabLookup.Name = "tabLookup"
        Me.tabLookup.Size = New System.Drawing.Size(994, 467)
        Me.tabLookup.Text = "Lookup"
        '
        'gridLookup
        '
        Me.gridLookup.DataSource = Me.bsInspections
        Me.gridLookup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridLookup.Location = New System.Drawing.Point(0, 0)
        Me.gridLookup.MainView = Me.GridView1
        Me.gridLookup.MenuManager = Me.RibbonControl1
        Me.gridLookup.Name = "gridLookup"
        Me.gridLookup.Size = New System.Drawing.Size(994, 467)
        Me.gridLookup.TabIndex = 0
        Me.gridLookup.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'bsInspections
        '
        Me.bsInspections.DataMember = "Inspections"
        Me.bsInspections.DataSource = Me.ObmeRelDataSet
        '
        'ObmeRelDataSet
        '
        Me.ObmeRelDataSet.DataSetName = "ObmeRelDataSet"
        Me.ObmeRelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colInspectionID, Me.colDescription, Me.colStartDate, Me.colDateInspected, Me.colRecurranceInfo, Me.colRecurrXX, Me.colStatus, Me.colComments, Me.colGenerated, Me.colClassification, Me.colLocation, Me.colGroupName, Me.colGroupID, Me.colInspector1, Me.colInspector2, Me.colInspector3, Me.colReference})
        Me.GridView1.GridControl = Me.gridLookup
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        '
        'colInspectionID
        '
        Me.colInspectionID.FieldName = "InspectionID"
        Me.colInspectionID.Name = "colInspectionID"
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 2
        '
        'colStartDate
        '
        Me.colStartDate.FieldName = "StartDate"
        Me.colStartDate.Name = "colStartDate"
        Me.colStartDate.Visible = True
        Me.colStartDate.VisibleIndex = 1
        '
        'colDateInspected
        '
        Me.colDateInspected.FieldName = "DateInspected"
        Me.colDateInspected.Name = "colDateInspected"
        Me.colDateInspected.Visible = True
        Me.colDateInspected.VisibleIndex = 3
        '
        'colRecurranceInfo
        '
        Me.colRecurranceInfo.FieldName = "RecurranceInfo"
        Me.colRecurranceInfo.Name = "colRecurranceInfo"
        Me.colRecurranceInfo.Visible = True
        Me.colRecurranceInfo.VisibleIndex = 4
        '
        'colRecurrXX
        '
        Me.colRecurrXX.FieldName = "RecurrXX"
        Me.colRecurrXX.Name = "colRecurrXX"
        '
        'colStatus
        '
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        '
        'colComments
        '
        Me.colComments.FieldName = "Comments"
        Me.colComments.Name = "colComments"
        '
        'colGenerated
        '
        Me.colGenerated.FieldName = "Generated"
        Me.colGenerated.Name = "colGenerated"
        '
        'colClassification
        '
        Me.colClassification.FieldName = "Classification"
        Me.colClassification.Name = "colClassification"
        Me.colClassification.Visible = True
        Me.colClassification.VisibleIndex = 5
        '
        'colLocation
        '
        Me.colLocation.FieldName = "Location"
        Me.colLocation.Name = "colLocation"
        Me.colLocation.Visible = True
        Me.colLocation.VisibleIndex = 6
        '
        'colGroupName
        '
        Me.colGroupName.FieldName = "GroupName"
        Me.colGroupName.Name = "colGroupName"
        '
        'colGroupID
        '
        Me.colGroupID.FieldName = "GroupID"
        Me.colGroupID.Name = "colGroupID"
        '
        'colInspector1
        '
        Me.colInspector1.FieldName = "Inspector1"
        Me.colInspector1.Name = "colInspector1"
        '
        'colInspector2
        '
        Me.colInspector2.FieldName = "Inspector2"
        Me.colInspector2.Name = "colInspector2"
        '
        'colInspector3
        '
        Me.colInspector3.FieldName = "Inspector3"
        Me.colInspector3.Name = "colInspector3"
        '
        'colReference
        '
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.OptionsColumn.AllowEdit = False
        Me.colReference.Visible = True
        Me.colReference.VisibleIndex = 0
        '
        'tabDetails
        '
        Me.tabDetails.Controls.Add(Me.LayoutControl1)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Size = New System.Drawing.Size(994, 467)
        Me.tabDetails.Text = "Details"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.btEditComments)
        Me.LayoutControl1.Controls.Add(Me.txtReference)
        Me.LayoutControl1.Controls.Add(Me.btnEditInspections)
        Me.LayoutControl1.Controls.Add(Me.btnSelectInspections)
        Me.LayoutControl1.Controls.Add(Me.btnInspector3)
        Me.LayoutControl1.Controls.Add(Me.btnInspector2)
        Me.LayoutControl1.Controls.Add(Me.btnInspector1)
        Me.LayoutControl1.Controls.Add(Me.btnLocation)
        Me.LayoutControl1.Controls.Add(Me.btnClassification)
        Me.LayoutControl1.Controls.Add(Me.txtGroup)
        Me.LayoutControl1.Controls.Add(Me.txtInspect3)
        Me.LayoutControl1.Controls.Add(Me.txtInspect2)
        Me.LayoutControl1.Controls.Add(Me.txtComments)
        Me.LayoutControl1.Controls.Add(Me.txtInspect1)
        Me.LayoutControl1.Controls.Add(Me.dateInspected)
        Me.LayoutControl1.Controls.Add(Me.cboStatus)
        Me.LayoutControl1.Controls.Add(Me.ckRegenerate)
        Me.LayoutControl1.Controls.Add(Me.spinXXCriteria)
        Me.LayoutControl1.Controls.Add(Me.cboFrequency)
        Me.LayoutControl1.Controls.Add(Me.dateScheduleStart)
        Me.LayoutControl1.Controls.Add(Me.txtDescription)
        Me.LayoutControl1.Controls.Add(Me.cboClassification)
        Me.LayoutControl1.Controls.Add(Me.cboLocation)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(994, 467)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btEditComments
        '
        Me.btEditComments.Location = New System.Drawing.Point(456, 421)
        Me.btEditComments.Name = "btEditComments"
        Me.btEditComments.Size = New System.Drawing.Size(73, 22)
        Me.btEditComments.StyleController = Me.LayoutControl1
        Me.btEditComments.TabIndex = 28
        Me.btEditComments.Text = "Edit"
        '
        'txtReference
        '
        Me.txtReference.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInspections, "Reference", True))
        Me.txtReference.Location = New System.Drawing.Point(792, 43)
        Me.txtReference.MenuManager = Me.RibbonControl1
        Me.txtReference.Name = "txtReference"
        Me.txtReference.Properties.ReadOnly = True
        Me.txtReference.Size = New System.Drawing.Size(151, 20)
        Me.txtReference.StyleController = Me.LayoutControl1
        Me.txtReference.TabIndex = 27
        '
        'btnEditInspections
        '
        Me.btnEditInspections.ImageIndex = 1
        Me.btnEditInspections.ImageList = Me.largeImages
        Me.btnEditInspections.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnEditInspections.Location = New System.Drawing.Point(765, 350)
        Me.btnEditInspections.Name = "btnEditInspections"
        Me.btnEditInspections.Size = New System.Drawing.Size(205, 55)
        Me.btnEditInspections.StyleController = Me.LayoutControl1
        Me.btnEditInspections.TabIndex = 26
        Me.btnEditInspections.Text = "Edit Inspection Tasks"
        '
        'btnSelectInspections
        '
        Me.btnSelectInspections.ImageIndex = 4
        Me.btnSelectInspections.ImageList = Me.largeImages
        Me.btnSelectInspections.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.btnSelectInspections.Location = New System.Drawing.Point(557, 350)
        Me.btnSelectInspections.Name = "btnSelectInspections"
        Me.btnSelectInspections.Size = New System.Drawing.Size(204, 55)
        Me.btnSelectInspections.StyleController = Me.LayoutControl1
        Me.btnSelectInspections.TabIndex = 25
        Me.btnSelectInspections.Text = "Select Inspection List"
        '
        'btnInspector3
        '
        Me.btnInspector3.Location = New System.Drawing.Point(888, 257)
        Me.btnInspector3.Name = "btnInspector3"
        Me.btnInspector3.Size = New System.Drawing.Size(82, 22)
        Me.btnInspector3.StyleController = Me.LayoutControl1
        Me.btnInspector3.TabIndex = 24
        Me.btnInspector3.Text = "Select"
        '
        'btnInspector2
        '
        Me.btnInspector2.Location = New System.Drawing.Point(888, 231)
        Me.btnInspector2.Name = "btnInspector2"
        Me.btnInspector2.Size = New System.Drawing.Size(82, 22)
        Me.btnInspector2.StyleController = Me.LayoutControl1
        Me.btnInspector2.TabIndex = 23
        Me.btnInspector2.Text = "Select"
        '
        'btnInspector1
        '
        Me.btnInspector1.Location = New System.Drawing.Point(888, 205)
        Me.btnInspector1.Name = "btnInspector1"
        Me.btnInspector1.Size = New System.Drawing.Size(82, 22)
        Me.btnInspector1.StyleController = Me.LayoutControl1
        Me.btnInspector1.TabIndex = 22
        Me.btnInspector1.Text = "Select"
        '
        'btnLocation
        '
        Me.btnLocation.Location = New System.Drawing.Point(886, 136)
        Me.btnLocation.Name = "btnLocation"
        Me.btnLocation.Size = New System.Drawing.Size(84, 22)
        Me.btnLocation.StyleController = Me.LayoutControl1
        Me.btnLocation.TabIndex = 21
        Me.btnLocation.Text = "Manage"
        '
        'btnClassification
        '
        Me.btnClassification.Location = New System.Drawing.Point(886, 110)
        Me.btnClassification.Name = "btnClassification"
        Me.btnClassification.Size = New System.Drawing.Size(84, 22)
        Me.btnClassification.StyleController = Me.LayoutControl1
        Me.btnClassification.TabIndex = 20
        Me.btnClassification.Text = "Manage"
        '
        'txtGroup
        '
        Me.txtGroup.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsInspections, "ListID", True))
        Me.txtGroup.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInspections, "ListName", True))
        Me.txtGroup.Location = New System.Drawing.Point(666, 326)
        Me.txtGroup.MenuManager = Me.RibbonControl1
        Me.txtGroup.Name = "txtGroup"
        Me.txtGroup.Properties.ReadOnly = True
        Me.txtGroup.Size = New System.Drawing.Size(304, 20)
        Me.txtGroup.StyleController = Me.LayoutControl1
        Me.txtGroup.TabIndex = 19
        '
        'txtInspect3
        '
        Me.txtInspect3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInspections, "Inspector3", True))
        Me.txtInspect3.Location = New System.Drawing.Point(666, 257)
        Me.txtInspect3.MenuManager = Me.RibbonControl1
        Me.txtInspect3.Name = "txtInspect3"
        Me.txtInspect3.Size = New System.Drawing.Size(218, 20)
        Me.txtInspect3.StyleController = Me.LayoutControl1
        Me.txtInspect3.TabIndex = 18
        '
        'txtInspect2
        '
        Me.txtInspect2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInspections, "Inspector2", True))
        Me.txtInspect2.Location = New System.Drawing.Point(666, 231)
        Me.txtInspect2.MenuManager = Me.RibbonControl1
        Me.txtInspect2.Name = "txtInspect2"
        Me.txtInspect2.Size = New System.Drawing.Size(218, 20)
        Me.txtInspect2.StyleController = Me.LayoutControl1
        Me.txtInspect2.TabIndex = 17
        '
        'txtComments
        '
        Me.txtComments.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInspections, "Comments", True))
        Me.txtComments.Location = New System.Drawing.Point(24, 287)
        Me.txtComments.MenuManager = Me.RibbonControl1
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Size = New System.Drawing.Size(505, 130)
        Me.txtComments.StyleController = Me.LayoutControl1
        Me.txtComments.TabIndex = 16
        Me.txtComments.UseOptimizedRendering = True
        '
        'txtInspect1
        '
        Me.txtInspect1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInspections, "Inspector1", True))
        Me.txtInspect1.Location = New System.Drawing.Point(666, 205)
        Me.txtInspect1.MenuManager = Me.RibbonControl1
        Me.txtInspect1.Name = "txtInspect1"
        Me.txtInspect1.Size = New System.Drawing.Size(218, 20)
        Me.txtInspect1.StyleController = Me.LayoutControl1
        Me.txtInspect1.TabIndex = 15
        '
        'dateInspected
        '
        Me.dateInspected.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsInspections, "DateInspected", True))
        Me.dateInspected.EditValue = Nothing
        Me.dateInspected.Location = New System.Drawing.Point(399, 177)
        Me.dateInspected.MenuManager = Me.RibbonControl1
        Me.dateInspected.Name = "dateInspected"
        Me.dateInspected.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateInspected.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateInspected.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.dateInspected.Size = New System.Drawing.Size(130, 20)
        Me.dateInspected.StyleController = Me.LayoutControl1
        Me.dateInspected.TabIndex = 12
        '
        'cboStatus
        '
        Me.cboStatus.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsInspections, "Status", True))
        Me.cboStatus.Location = New System.Drawing.Point(399, 110)
        Me.cboStatus.MenuManager = Me.RibbonControl1
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStatus.Size = New System.Drawing.Size(130, 20)
        Me.cboStatus.StyleController = Me.LayoutControl1
        Me.cboStatus.TabIndex = 11
        '
        'ckRegenerate
        '
        Me.ckRegenerate.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsInspections, "Generated", True))
        Me.ckRegenerate.Location = New System.Drawing.Point(24, 225)
        Me.ckRegenerate.MenuManager = Me.RibbonControl1
        Me.ckRegenerate.Name = "ckRegenerate"
        Me.ckRegenerate.Properties.Caption = "Do Not Regenerate"
        Me.ckRegenerate.Size = New System.Drawing.Size(238, 15)
        Me.ckRegenerate.StyleController = Me.LayoutControl1
        Me.ckRegenerate.TabIndex = 10
        '
        'spinXXCriteria
        '
        Me.spinXXCriteria.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsInspections, "RecurrXX", True))
        Me.spinXXCriteria.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinXXCriteria.Location = New System.Drawing.Point(133, 201)
        Me.spinXXCriteria.MenuManager = Me.RibbonControl1
        Me.spinXXCriteria.Name = "spinXXCriteria"
        Me.spinXXCriteria.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinXXCriteria.Size = New System.Drawing.Size(69, 20)
        Me.spinXXCriteria.StyleController = Me.LayoutControl1
        Me.spinXXCriteria.TabIndex = 9
        '
        'cboFrequency
        '
        Me.cboFrequency.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInspections, "RecurranceInfo", True))
        Me.cboFrequency.Location = New System.Drawing.Point(133, 177)
        Me.cboFrequency.MenuManager = Me.RibbonControl1
        Me.cboFrequency.Name = "cboFrequency"
        Me.cboFrequency.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFrequency.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboFrequency.Size = New System.Drawing.Size(129, 20)
        Me.cboFrequency.StyleController = Me.LayoutControl1
        Me.cboFrequency.TabIndex = 6
        '
        'dateScheduleStart
        '
        Me.dateScheduleStart.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsInspections, "StartDate", True))
        Me.dateScheduleStart.EditValue = Nothing
        Me.dateScheduleStart.Location = New System.Drawing.Point(133, 110)
        Me.dateScheduleStart.MenuManager = Me.RibbonControl1
        Me.dateScheduleStart.Name = "dateScheduleStart"
        Me.dateScheduleStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateScheduleStart.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateScheduleStart.Size = New System.Drawing.Size(129, 20)
        Me.dateScheduleStart.StyleController = Me.LayoutControl1
        Me.dateScheduleStart.TabIndex = 5
        '
        'txtDescription
        '
        Me.txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInspections, "Description", True))
        Me.txtDescription.Location = New System.Drawing.Point(168, 43)
        Me.txtDescription.MenuManager = Me.RibbonControl1
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(511, 20)
        Me.txtDescription.StyleController = Me.LayoutControl1
        Me.txtDescription.TabIndex = 4
        '
        'cboClassification
        '
        Me.cboClassification.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInspections, "Classification", True))
        Me.cboClassification.Location = New System.Drawing.Point(666, 110)
        Me.cboClassification.Name = "cboClassification"
        Me.cboClassification.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboClassification.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboClassification.Size = New System.Drawing.Size(216, 20)
        Me.cboClassification.StyleController = Me.LayoutControl1
        Me.cboClassification.TabIndex = 13
        '
        'cboLocation
        '
        Me.cboLocation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInspections, "Location", True))
        Me.cboLocation.Location = New System.Drawing.Point(666, 136)
        Me.cboLocation.MenuManager = Me.RibbonControl1
        Me.cboLocation.Name = "cboLocation"
        Me.cboLocation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboLocation.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboLocation.Size = New System.Drawing.Size(216, 20)
        Me.cboLocation.StyleController = Me.LayoutControl1
        Me.cboLocation.TabIndex = 14
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupDescription, Me.groupSchedule, Me.groupRecurrance, Me.groupStatus, Me.LayoutControlGroup2, Me.groupAssignments, Me.groupInspectors, Me.groupComments, Me.groupInspectionGroup})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(994, 467)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'groupDescription
        '
        Me.groupDescription.CustomizationFormText = "Inspection Description"
        Me.groupDescription.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblDescription, Me.EmptySpaceItem1, Me.EmptySpaceItem2, Me.Reference})
        Me.groupDescription.Location = New System.Drawing.Point(0, 0)
        Me.groupDescription.Name = "groupDescription"
        Me.groupDescription.Size = New System.Drawing.Size(974, 67)
        Me.groupDescription.Text = "Inspection Description"
        '
        'lblDescription
        '
        Me.lblDescription.Control = Me.txtDescription
        Me.lblDescription.CustomizationFormText = "Inspection Description"
        Me.lblDescription.Location = New System.Drawing.Point(35, 0)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(624, 24)
        Me.lblDescription.Text = "Inspection Description"
        Me.lblDescription.TextSize = New System.Drawing.Size(106, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(35, 24)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(923, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(27, 24)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'Reference
        '
        Me.Reference.Control = Me.txtReference
        Me.Reference.CustomizationFormText = "Reference"
        Me.Reference.Location = New System.Drawing.Point(659, 0)
        Me.Reference.Name = "Reference"
        Me.Reference.Size = New System.Drawing.Size(264, 24)
        Me.Reference.Text = "Reference"
        Me.Reference.TextSize = New System.Drawing.Size(106, 13)
        '
        'groupSchedule
        '
        Me.groupSchedule.CustomizationFormText = "Scheduling"
        Me.groupSchedule.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblScheduleStart})
        Me.groupSchedule.Location = New System.Drawing.Point(0, 67)
        Me.groupSchedule.Name = "groupSchedule"
        Me.groupSchedule.Size = New System.Drawing.Size(266, 67)
        Me.groupSchedule.Text = "Scheduling"
        '
        'lblScheduleStart
        '
        Me.lblScheduleStart.Control = Me.dateScheduleStart
        Me.lblScheduleStart.CustomizationFormText = "Scheduled Start"
        Me.lblScheduleStart.Location = New System.Drawing.Point(0, 0)
        Me.lblScheduleStart.Name = "lblScheduleStart"
        Me.lblScheduleStart.Size = New System.Drawing.Size(242, 24)
        Me.lblScheduleStart.Text = "Scheduled Start"
        Me.lblScheduleStart.TextSize = New System.Drawing.Size(106, 13)
        '
        'groupRecurrance
        '
        Me.groupRecurrance.CustomizationFormText = "Recurrance"
        Me.groupRecurrance.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblFrequency, Me.lblXXCriteria, Me.LayoutControlItem1, Me.EmptySpaceItem3})
        Me.groupRecurrance.Location = New System.Drawing.Point(0, 134)
        Me.groupRecurrance.Name = "groupRecurrance"
        Me.groupRecurrance.Size = New System.Drawing.Size(266, 110)
        Me.groupRecurrance.Text = "Recurrence"
        '
        'lblFrequency
        '
        Me.lblFrequency.Control = Me.cboFrequency
        Me.lblFrequency.CustomizationFormText = "Frequency"
        Me.lblFrequency.Location = New System.Drawing.Point(0, 0)
        Me.lblFrequency.Name = "lblFrequency"
        Me.lblFrequency.Size = New System.Drawing.Size(242, 24)
        Me.lblFrequency.Text = "Frequency"
        Me.lblFrequency.TextSize = New System.Drawing.Size(106, 13)
        '
        'lblXXCriteria
        '
        Me.lblXXCriteria.Control = Me.spinXXCriteria
        Me.lblXXCriteria.CustomizationFormText = "Every XX Criteria"
        Me.lblXXCriteria.Location = New System.Drawing.Point(0, 24)
        Me.lblXXCriteria.Name = "lblXXCriteria"
        Me.lblXXCriteria.Size = New System.Drawing.Size(182, 24)
        Me.lblXXCriteria.Text = "Every XX Criteria"
        Me.lblXXCriteria.TextSize = New System.Drawing.Size(106, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.ckRegenerate
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(242, 19)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(182, 24)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(60, 24)
        Me.EmptySpaceItem3.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'groupStatus
        '
        Me.groupStatus.CustomizationFormText = "Inspection Status"
        Me.groupStatus.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblStatus})
        Me.groupStatus.Location = New System.Drawing.Point(266, 67)
        Me.groupStatus.Name = "groupStatus"
        Me.groupStatus.Size = New System.Drawing.Size(267, 67)
        Me.groupStatus.Text = "Inspection Status"
        '
        'lblStatus
        '
        Me.lblStatus.Control = Me.cboStatus
        Me.lblStatus.CustomizationFormText = "Current Status"
        Me.lblStatus.Location = New System.Drawing.Point(0, 0)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(243, 24)
        Me.lblStatus.Text = "Current Status"
        Me.lblStatus.TextSize = New System.Drawing.Size(106, 13)
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "Date of Inspection"
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblDateInspected})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(266, 134)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(267, 110)
        Me.LayoutControlGroup2.Text = "Date of Inspection"
        '
        'lblDateInspected
        '
        Me.lblDateInspected.Control = Me.dateInspected
        Me.lblDateInspected.CustomizationFormText = "Date Inspected"
        Me.lblDateInspected.Location = New System.Drawing.Point(0, 0)
        Me.lblDateInspected.Name = "lblDateInspected"
        Me.lblDateInspected.Size = New System.Drawing.Size(243, 67)
        Me.lblDateInspected.Text = "Date Inspected"
        Me.lblDateInspected.TextSize = New System.Drawing.Size(106, 13)
        '
        'groupAssignments
        '
        Me.groupAssignments.CustomizationFormText = "Assignments"
        Me.groupAssignments.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblClassification, Me.lblLocation, Me.LayoutControlItem2, Me.LayoutControlItem3})
        Me.groupAssignments.Location = New System.Drawing.Point(533, 67)
        Me.groupAssignments.Name = "groupAssignments"
        Me.groupAssignments.Size = New System.Drawing.Size(441, 95)
        Me.groupAssignments.Text = "Assignments"
        '
        'lblClassification
        '
        Me.lblClassification.Control = Me.cboClassification
        Me.lblClassification.CustomizationFormText = "Classification"
        Me.lblClassification.Location = New System.Drawing.Point(0, 0)
        Me.lblClassification.Name = "lblClassification"
        Me.lblClassification.Size = New System.Drawing.Size(329, 26)
        Me.lblClassification.Text = "Classification"
        Me.lblClassification.TextSize = New System.Drawing.Size(106, 13)
        '
        'lblLocation
        '
        Me.lblLocation.Control = Me.cboLocation
        Me.lblLocation.CustomizationFormText = "Location"
        Me.lblLocation.Location = New System.Drawing.Point(0, 26)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(329, 26)
        Me.lblLocation.Text = "Location"
        Me.lblLocation.TextSize = New System.Drawing.Size(106, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnClassification
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(329, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(88, 26)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnLocation
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(329, 26)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(88, 26)
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'groupInspectors
        '
        Me.groupInspectors.CustomizationFormText = "Inspectors"
        Me.groupInspectors.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblInspect1, Me.lblInspect2, Me.lblInspect3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.LayoutControlItem6})
        Me.groupInspectors.Location = New System.Drawing.Point(533, 162)
        Me.groupInspectors.Name = "groupInspectors"
        Me.groupInspectors.Size = New System.Drawing.Size(441, 121)
        Me.groupInspectors.Text = "Inspectors"
        '
        'lblInspect1
        '
        Me.lblInspect1.Control = Me.txtInspect1
        Me.lblInspect1.CustomizationFormText = "Inspected By"
        Me.lblInspect1.Location = New System.Drawing.Point(0, 0)
        Me.lblInspect1.Name = "lblInspect1"
        Me.lblInspect1.Size = New System.Drawing.Size(331, 26)
        Me.lblInspect1.Text = "Inspected By"
        Me.lblInspect1.TextSize = New System.Drawing.Size(106, 13)
        '
        'lblInspect2
        '
        Me.lblInspect2.Control = Me.txtInspect2
        Me.lblInspect2.CustomizationFormText = "Inspected By"
        Me.lblInspect2.Location = New System.Drawing.Point(0, 26)
        Me.lblInspect2.Name = "lblInspect2"
        Me.lblInspect2.Size = New System.Drawing.Size(331, 26)
        Me.lblInspect2.Text = "Inspected By"
        Me.lblInspect2.TextSize = New System.Drawing.Size(106, 13)
        '
        'lblInspect3
        '
        Me.lblInspect3.Control = Me.txtInspect3
        Me.lblInspect3.CustomizationFormText = "LayoutControlItem2"
        Me.lblInspect3.Location = New System.Drawing.Point(0, 52)
        Me.lblInspect3.Name = "lblInspect3"
        Me.lblInspect3.Size = New System.Drawing.Size(331, 26)
        Me.lblInspect3.Text = "Inspected By"
        Me.lblInspect3.TextSize = New System.Drawing.Size(106, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnInspector1
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(331, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(86, 26)
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnInspector2
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(331, 26)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(86, 26)
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btnInspector3
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(331, 52)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(86, 26)
        Me.LayoutControlItem6.Text = "LayoutControlItem6"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextToControlDistance = 0
        Me.LayoutControlItem6.TextVisible = False
        '
        'groupComments
        '
        Me.groupComments.CustomizationFormText = "Inspection Comments = Observations"
        Me.groupComments.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblComments, Me.LayoutControlItem9, Me.EmptySpaceItem4})
        Me.groupComments.Location = New System.Drawing.Point(0, 244)
        Me.groupComments.Name = "groupComments"
        Me.groupComments.Size = New System.Drawing.Size(533, 203)
        Me.groupComments.Text = "Inspection Comments  (Observations and Recommendations)"
        '
        'lblComments
        '
        Me.lblComments.Control = Me.txtComments
        Me.lblComments.CustomizationFormText = "lblComments"
        Me.lblComments.Location = New System.Drawing.Point(0, 0)
        Me.lblComments.Name = "lblComments"
        Me.lblComments.Size = New System.Drawing.Size(509, 134)
        Me.lblComments.Text = "lblComments"
        Me.lblComments.TextSize = New System.Drawing.Size(0, 0)
        Me.lblComments.TextToControlDistance = 0
        Me.lblComments.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.btEditComments
        Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(432, 134)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(77, 26)
        Me.LayoutControlItem9.Text = "LayoutControlItem9"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextToControlDistance = 0
        Me.LayoutControlItem9.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 134)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(432, 26)
        Me.EmptySpaceItem4.Text = "EmptySpaceItem4"
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'groupInspectionGroup
        '
        Me.groupInspectionGroup.CustomizationFormText = "Inspection Group"
        Me.groupInspectionGroup.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblGroup, Me.LayoutControlItem7, Me.LayoutControlItem8})
        Me.groupInspectionGroup.Location = New System.Drawing.Point(533, 283)
        Me.groupInspectionGroup.Name = "groupInspectionGroup"
        Me.groupInspectionGroup.Size = New System.Drawing.Size(441, 164)
        Me.groupInspectionGroup.Text = "Inspection Checklist"
        '
        'lblGroup
        '
        Me.lblGroup.Control = Me.txtGroup
        Me.lblGroup.CustomizationFormText = "Inspection Group"
        Me.lblGroup.Location = New System.Drawing.Point(0, 0)
        Me.lblGroup.Name = "lblGroup"
        Me.lblGroup.Size = New System.Drawing.Size(417, 24)
        Me.lblGroup.Text = "Inspection List"
        Me.lblGroup.TextSize = New System.Drawing.Size(106, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btnSelectInspections
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(208, 97)
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnEditInspections
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem8"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(208, 24)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(209, 97)
        Me.LayoutControlItem8.Text = "LayoutControlItem8"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextToControlDistance = 0
        Me.LayoutControlItem8.TextVisible = False
        '
        'taInspections
        '
        Me.taInspections.ClearBeforeFill = True
        '
        'GridPopupMenu
        '
        Me.GridPopupMenu.ItemLinks.Add(Me.rbGridPrint)
        Me.GridPopupMenu.ItemLinks.Add(Me.rbGridSave)
        Me.GridPopupMenu.ItemLinks.Add(Me.rbGridReset)
        Me.GridPopupMenu.Name = "GridPopupMenu"
        Me.GridPopupMenu.Ribbon = Me.RibbonControl1
        '
        'ucInspections
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "ucInspections"
        Me.Size = New System.Drawing.Size(1000, 660)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.tabLookup.ResumeLayout(False)
        CType(Me.gridLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsInspections, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDetails.ResumeLayout(False)
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.txtReference.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroup.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInspect3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInspect2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInspect1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateInspected.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateInspected.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckRegenerate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinXXCriteria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFrequency.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateScheduleStart.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateScheduleStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboClassification.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboLocation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Reference, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblScheduleStart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupRecurrance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFrequency, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblXXCriteria, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDateInspected, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupAssignments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblClassification, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLocation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupInspectors, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInspect1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInspect2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInspect3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupComments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblComments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupInspectionGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridPopupMenu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
