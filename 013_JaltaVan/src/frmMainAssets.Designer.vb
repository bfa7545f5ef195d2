Partial Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentRibbonMenusAndImages()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainAssets))
        CType(Me.LayoutControlItem50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpAppraisal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupAppraisal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblOriginalValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAppraisalDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAppraisalValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSalvageValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLifeTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem60, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem59, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpPurchase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPurchaseType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPurchaseDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPurchaseCost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPurchaseVendor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPurchasePONo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupProperty, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPropertyDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPropertyAddress1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPropertyAddress2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPropertyCity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPropertyState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPropertyContact, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPropertyContactTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPropertyPhone, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPropertyPostal, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tabBarcode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupBarcode, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBarcodeText, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpDisposition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblCurrentStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDateDisposed, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSalesPrice, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabHistory.SuspendLayout()
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl4.SuspendLayout()
        CType(Me.dateHistory.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateHistory.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEquipLog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.memoHistoryDetails.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridHistory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupHistoryLog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLogGrid, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupHistoryDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHistoryDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLogDate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabOptions.SuspendLayout()
        Me.tabSubs.SuspendLayout()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.ngFilters, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Me.lblSerialNo.Control = Me.txtSerialNo
        Me.lblSerialNo.CustomizationFormText = "Serial No"
        Me.lblSerialNo.Location = New System.Drawing.Point(0, 98)
        Me.lblSerialNo.Name = "lblSerialNo"
        Me.lblSerialNo.Size = New System.Drawing.Size(237, 28)
        Me.lblSerialNo.Text = "Serial No"
        Me.lblSerialNo.TextSize = New System.Drawing.Size(92, 13)
        Me.txtSerialNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "SerialNo", True))
        Me.txtSerialNo.Location = New System.Drawing.Point(119, 141)
        Me.txtSerialNo.MenuManager = Me.RibbonControl1
        Me.txtSerialNo.Name = "txtSerialNo"
        Me.txtSerialNo.Size = New System.Drawing.Size(138, 20)
        Me.txtSerialNo.StyleController = Me.LayoutControl1
        Me.txtSerialNo.TabIndex = 8
        '
        'bsAssets
        '
        Me.bsAssets.DataMember = "Equipment"
        Me.bsAssets.DataSource = Me.MCMainDataSet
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
        Me.RibbonControl1.ApplicationCaption = "Equipment and Assets"
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.smallImages
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.rbDBMoveFirst, Me.rbDBMovePrevious, Me.rbDBMoveNext, Me.rbDBMoveLast, Me.rbDBAddNew, Me.rbDBDelete, Me.rbDBPostChanges, Me.rbDBCancelChanges, Me.rbClipPaste, Me.rbClipCut, Me.rbClipCopy, Me.rbMeterCollection, Me.rbMetersEditor, Me.lblCurrentRecord, Me.lblRecordxOFx, Me.rbSpecialLists, Me.rbBillofMaterials, Me.rbAssetWO, Me.bnNotes, Me.rmBillofMaterials, Me.rbMaterials_SubAssemblies, Me.rmAssetNotes, Me.rbAssemblyNotes, Me.rbCopyAsset, Me.rbPasteAsset, Me.rmPrintOptions, Me.rbPrint, Me.rbQuickPrint, Me.rbPrintPreview, Me.rmAssemblyPrintOptions, Me.rbAssPrint, Me.rbAssQuickPrint, Me.rbAssPreview, Me.rbFilterWizard, Me.rbReportWizard, Me.rbDefaultSort, Me.rbRptWorkOrders, Me.rbRptAssetMaterials, Me.rbRptAssemblyMaterials, Me.rbReportMaterials, Me.rbRptPrintHistory, Me.rbRptPredictive, Me.rbDocuments, Me.rbPrintProperty, Me.rbPrintBarcode, Me.rbFilterMeters, Me.rbOpenProperties, Me.rbExitModule, Me.rbAddRecord, Me.rbSaveChanges, Me.rmSettings, Me.rbCurrentFields, Me.rbFilterSelected, Me.rbFind, Me.rbFuelUsage, Me.rbTripLog, Me.rbDefaultSafety, Me.rbVendorAssignment, Me.rbPropertyAssignment, Me.rmRptFuelUsages, Me.rbRptFuelCurrent, Me.rbRptFuelAll, Me.rbRptTrips, Me.rmGridOptions, Me.rbSaveGrid, Me.rbPrintGrid, Me.rbResetGrid, Me.rmHelp, Me.rbHelp, Me.rbBrowseHelp, Me.rbRefreshData, Me.menuReportWizard, Me.rbExcelReportWizard})
        Me.RibbonControl1.LargeImages = Me.largeImages
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 76
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.PageHeaderItemLinks.Add(Me.rmHelp)
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.pageHome, Me.pageFilters, Me.pageAsset, Me.rpageReports})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ribarSearch})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[True]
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
        'ApplicationMenu1
        '
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmPrintOptions)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmSettings, True)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rbOpenProperties, True)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmGridOptions, True)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rbExitModule, True)
        Me.ApplicationMenu1.Name = "ApplicationMenu1"
        Me.ApplicationMenu1.Ribbon = Me.RibbonControl1
        '
        'rmPrintOptions
        '
        Me.rmPrintOptions.Caption = "Asset Print Options"
        Me.rmPrintOptions.Description = "Provides various print options "
        Me.rmPrintOptions.Id = 26
        Me.rmPrintOptions.LargeImageIndex = 2
        Me.rmPrintOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbQuickPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintPreview)})
        Me.rmPrintOptions.Name = "rmPrintOptions"
        '
        'rbPrint
        '
        Me.rbPrint.Caption = "Print Record"
        Me.rbPrint.Description = "Select a printer, number of copies, and other options prior to printing"
        Me.rbPrint.Id = 27
        Me.rbPrint.LargeImageIndex = 2
        Me.rbPrint.Name = "rbPrint"
        Me.rbPrint.ShortcutKeyDisplayString = "Ctrl+P"
        '
        'rbQuickPrint
        '
        Me.rbQuickPrint.Caption = "Quick Print"
        Me.rbQuickPrint.Description = "Sends a copy of the document to the default printer"
        Me.rbQuickPrint.Id = 28
        Me.rbQuickPrint.LargeImageIndex = 4
        Me.rbQuickPrint.Name = "rbQuickPrint"
        '
        'rbPrintPreview
        '
        Me.rbPrintPreview.Caption = "Print Preview"
        Me.rbPrintPreview.Description = "Allows the prviewing of a document prior to printing"
        Me.rbPrintPreview.Id = 29
        Me.rbPrintPreview.LargeImageIndex = 3
        Me.rbPrintPreview.Name = "rbPrintPreview"
        Me.rbPrintPreview.ShortcutKeyDisplayString = "Ctrl+F2"
        '
        'rmSettings
        '
        Me.rmSettings.Caption = "Manage Special Fields"
        Me.rmSettings.Description = "Manage User Defined Fields"
        Me.rmSettings.Id = 51
        Me.rmSettings.LargeImageIndex = 7
        Me.rmSettings.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbCurrentFields), New DevExpress.XtraBars.LinkPersistInfo(Me.rbSpecialLists)})
        Me.rmSettings.Name = "rmSettings"
        '
        'rbCurrentFields
        '
        Me.rbCurrentFields.Caption = "Manage Selected Fields"
        Me.rbCurrentFields.Description = "Manage the selected Special Fields Titles"
        Me.rbCurrentFields.Id = 52
        Me.rbCurrentFields.LargeImageIndex = 27
        Me.rbCurrentFields.Name = "rbCurrentFields"
        '
        'rbSpecialLists
        '
        Me.rbSpecialLists.Caption = "Manage Special Lists"
        Me.rbSpecialLists.Description = "Manage Special Fields List - Groups"
        Me.rbSpecialLists.Id = 16
        Me.rbSpecialLists.LargeImageIndex = 26
        Me.rbSpecialLists.Name = "rbSpecialLists"
        '
        'rbOpenProperties
        '
        Me.rbOpenProperties.Caption = "Properties Database"
        Me.rbOpenProperties.Description = "Opens the Properties database"
        Me.rbOpenProperties.Id = 47
        Me.rbOpenProperties.LargeImageIndex = 21
        Me.rbOpenProperties.Name = "rbOpenProperties"
        '
        'rmGridOptions
        '
        Me.rmGridOptions.Caption = "Main Grid Options"
        Me.rmGridOptions.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmGridOptions.Description = "Allows you to save the current layout or print the grid"
        Me.rmGridOptions.Id = 66
        Me.rmGridOptions.LargeImageIndex = 38
        Me.rmGridOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintGrid), New DevExpress.XtraBars.LinkPersistInfo(Me.rbSaveGrid), New DevExpress.XtraBars.LinkPersistInfo(Me.rbResetGrid)})
        Me.rmGridOptions.Name = "rmGridOptions"
        '
        'rbPrintGrid
        '
        Me.rbPrintGrid.Caption = "Print Lookup Grid"
        Me.rbPrintGrid.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbPrintGrid.Description = "Provides a print preview of the current lookup grid"
        Me.rbPrintGrid.Id = 68
        Me.rbPrintGrid.LargeImageIndex = 39
        Me.rbPrintGrid.Name = "rbPrintGrid"
        '
        'rbSaveGrid
        '
        Me.rbSaveGrid.Caption = "Save Grid Layout"
        Me.rbSaveGrid.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbSaveGrid.Description = "Saves the current grid layout to be reopened on next load"
        Me.rbSaveGrid.Id = 67
        Me.rbSaveGrid.LargeImageIndex = 40
        Me.rbSaveGrid.Name = "rbSaveGrid"
        '
        'rbResetGrid
        '
        Me.rbResetGrid.Caption = "Reset Grid Layout"
        Me.rbResetGrid.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbResetGrid.Description = "Resets the lookup grid to default settings"
        Me.rbResetGrid.Id = 69
        Me.rbResetGrid.LargeImageIndex = 41
        Me.rbResetGrid.Name = "rbResetGrid"
        '
        'rbExitModule
        '
        Me.rbExitModule.Caption = "Exit Module"
        Me.rbExitModule.Description = "Closes the Assets Module"
        Me.rbExitModule.Id = 48
        Me.rbExitModule.LargeImageIndex = 0
        Me.rbExitModule.Name = "rbExitModule"
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem1.Text = "Exit Module"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Close and exits the module."
        superToolTip1.Items.Add(ToolTipTitleItem1)
        superToolTip1.Items.Add(ToolTipItem1)
        Me.rbExitModule.SuperTip = superToolTip1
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
        Me.smallImages.Images.SetKeyName(8, "Copy16.png")
        Me.smallImages.Images.SetKeyName(9, "Cut16.png")
        Me.smallImages.Images.SetKeyName(10, "brilliant_transportation_wheel_16.png")
        Me.smallImages.Images.SetKeyName(11, "beta_accounting_truck_16.png")
        Me.smallImages.Images.SetKeyName(12, "Barcode scanning16h.png")
        Me.smallImages.Images.SetKeyName(13, "Preview_16x16h.png")
        Me.smallImages.Images.SetKeyName(14, "_Help_16h.png")
        Me.smallImages.Images.SetKeyName(15, "_Help16h.png")
        Me.smallImages.Images.SetKeyName(16, "excel16h.png")
        Me.smallImages.Images.SetKeyName(17, "PDF16h.png")
        '
        'rbDBMoveFirst
        '
        Me.rbDBMoveFirst.Caption = "Move First"
        Me.rbDBMoveFirst.Id = 1
        Me.rbDBMoveFirst.ImageIndex = 2
        Me.rbDBMoveFirst.Name = "rbDBMoveFirst"
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem2.Text = "Move First"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Moves to the first record"
        superToolTip2.Items.Add(ToolTipTitleItem2)
        superToolTip2.Items.Add(ToolTipItem2)
        Me.rbDBMoveFirst.SuperTip = superToolTip2
        '
        'rbDBMovePrevious
        '
        Me.rbDBMovePrevious.Caption = "Move Previous"
        Me.rbDBMovePrevious.Id = 2
        Me.rbDBMovePrevious.ImageIndex = 7
        Me.rbDBMovePrevious.Name = "rbDBMovePrevious"
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem3.Text = "Move Previous"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Moves to the previous record"
        superToolTip3.Items.Add(ToolTipTitleItem3)
        superToolTip3.Items.Add(ToolTipItem3)
        Me.rbDBMovePrevious.SuperTip = superToolTip3
        '
        'rbDBMoveNext
        '
        Me.rbDBMoveNext.Caption = "Move Next"
        Me.rbDBMoveNext.Id = 3
        Me.rbDBMoveNext.ImageIndex = 5
        Me.rbDBMoveNext.Name = "rbDBMoveNext"
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem4.Text = "Move Next"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Moves to the next record"
        superToolTip4.Items.Add(ToolTipTitleItem4)
        superToolTip4.Items.Add(ToolTipItem4)
        Me.rbDBMoveNext.SuperTip = superToolTip4
        '
        'rbDBMoveLast
        '
        Me.rbDBMoveLast.Caption = "Move Last"
        Me.rbDBMoveLast.Id = 4
        Me.rbDBMoveLast.ImageIndex = 4
        Me.rbDBMoveLast.Name = "rbDBMoveLast"
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem5.Text = "Move Last"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Moves to the last record"
        superToolTip5.Items.Add(ToolTipTitleItem5)
        superToolTip5.Items.Add(ToolTipItem5)
        Me.rbDBMoveLast.SuperTip = superToolTip5
        '
        'rbDBAddNew
        '
        Me.rbDBAddNew.Caption = "Add New"
        Me.rbDBAddNew.Id = 5
        Me.rbDBAddNew.ImageIndex = 3
        Me.rbDBAddNew.Name = "rbDBAddNew"
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem6.Text = "Add New"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Creates a new record"
        superToolTip6.Items.Add(ToolTipTitleItem6)
        superToolTip6.Items.Add(ToolTipItem6)
        Me.rbDBAddNew.SuperTip = superToolTip6
        '
        'rbDBDelete
        '
        Me.rbDBDelete.Caption = "Delete Record"
        Me.rbDBDelete.Id = 6
        Me.rbDBDelete.ImageIndex = 1
        Me.rbDBDelete.Name = "rbDBDelete"
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem7.Text = "Delete Record"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Deletes the current record"
        superToolTip7.Items.Add(ToolTipTitleItem7)
        superToolTip7.Items.Add(ToolTipItem7)
        Me.rbDBDelete.SuperTip = superToolTip7
        '
        'rbDBPostChanges
        '
        Me.rbDBPostChanges.Caption = "Save Changes"
        Me.rbDBPostChanges.Id = 7
        Me.rbDBPostChanges.ImageIndex = 6
        Me.rbDBPostChanges.Name = "rbDBPostChanges"
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem8.Text = "Post Changes"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Saves recent changes to the database"
        superToolTip8.Items.Add(ToolTipTitleItem8)
        superToolTip8.Items.Add(ToolTipItem8)
        Me.rbDBPostChanges.SuperTip = superToolTip8
        '
        'rbDBCancelChanges
        '
        Me.rbDBCancelChanges.Caption = "Cancel Changes"
        Me.rbDBCancelChanges.Id = 8
        Me.rbDBCancelChanges.ImageIndex = 0
        Me.rbDBCancelChanges.Name = "rbDBCancelChanges"
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem9.Text = "Cancel Changes"
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "Cancels any recent changes"
        superToolTip9.Items.Add(ToolTipTitleItem9)
        superToolTip9.Items.Add(ToolTipItem9)
        Me.rbDBCancelChanges.SuperTip = superToolTip9
        '
        'rbClipPaste
        '
        Me.rbClipPaste.Caption = "Paste"
        Me.rbClipPaste.Id = 9
        Me.rbClipPaste.LargeImageIndex = 1
        Me.rbClipPaste.Name = "rbClipPaste"
        '
        'rbClipCut
        '
        Me.rbClipCut.Caption = "Cut"
        Me.rbClipCut.Id = 10
        Me.rbClipCut.ImageIndex = 9
        Me.rbClipCut.Name = "rbClipCut"
        '
        'rbClipCopy
        '
        Me.rbClipCopy.Caption = "Copy"
        Me.rbClipCopy.Id = 11
        Me.rbClipCopy.ImageIndex = 8
        Me.rbClipCopy.Name = "rbClipCopy"
        '
        'rbMeterCollection
        '
        Me.rbMeterCollection.Caption = "Collection Sheet"
        Me.rbMeterCollection.Id = 12
        Me.rbMeterCollection.LargeImageIndex = 5
        Me.rbMeterCollection.Name = "rbMeterCollection"
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem10 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem10.Text = "Collection Sheet"
        ToolTipItem10.LeftIndent = 6
        ToolTipItem10.Text = "Prints a meter collection sheet"
        superToolTip10.Items.Add(ToolTipTitleItem10)
        superToolTip10.Items.Add(ToolTipItem10)
        Me.rbMeterCollection.SuperTip = superToolTip10
        '
        'rbMetersEditor
        '
        Me.rbMetersEditor.Caption = "Enter Meters"
        Me.rbMetersEditor.Id = 13
        Me.rbMetersEditor.LargeImageIndex = 6
        Me.rbMetersEditor.Name = "rbMetersEditor"
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem11 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem11.Text = "Enter Meters"
        ToolTipItem11.LeftIndent = 6
        ToolTipItem11.Text = "Allows entering multiple meters"
        superToolTip11.Items.Add(ToolTipTitleItem11)
        superToolTip11.Items.Add(ToolTipItem11)
        Me.rbMetersEditor.SuperTip = superToolTip11
        '
        'lblCurrentRecord
        '
        Me.lblCurrentRecord.Caption = "No Current Record"
        Me.lblCurrentRecord.Id = 14
        Me.lblCurrentRecord.Name = "lblCurrentRecord"
        Me.lblCurrentRecord.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblRecordxOFx
        '
        Me.lblRecordxOFx.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lblRecordxOFx.Caption = "No Records"
        Me.lblRecordxOFx.Id = 15
        Me.lblRecordxOFx.Name = "lblRecordxOFx"
        Me.lblRecordxOFx.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'rbBillofMaterials
        '
        Me.rbBillofMaterials.Caption = "Primary Asset Materials List"
        Me.rbBillofMaterials.Id = 17
        Me.rbBillofMaterials.ImageIndex = 11
        Me.rbBillofMaterials.LargeImageIndex = 8
        Me.rbBillofMaterials.Name = "rbBillofMaterials"
        '
        'rbAssetWO
        '
        Me.rbAssetWO.Caption = "Assigned Work Orders"
        Me.rbAssetWO.Id = 18
        Me.rbAssetWO.LargeImageIndex = 9
        Me.rbAssetWO.Name = "rbAssetWO"
        Dim ToolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem12 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip12 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem12.Text = "Assigned Work Orders"
        ToolTipItem12.LeftIndent = 6
        ToolTipItem12.Text = "View work orders assigned to the current asset" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        superToolTip12.Items.Add(ToolTipTitleItem12)
        superToolTip12.Items.Add(ToolTipItem12)
        Me.rbAssetWO.SuperTip = superToolTip12
        '
        'bnNotes
        '
        Me.bnNotes.Caption = "Primary Asset's Notes"
        Me.bnNotes.Id = 19
        Me.bnNotes.ImageIndex = 11
        Me.bnNotes.LargeImageIndex = 11
        Me.bnNotes.Name = "bnNotes"
        '
        'rmBillofMaterials
        '
        Me.rmBillofMaterials.Caption = "Bill of Materials"
        Me.rmBillofMaterials.Id = 20
        Me.rmBillofMaterials.LargeImageIndex = 8
        Me.rmBillofMaterials.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbBillofMaterials)})
        Me.rmBillofMaterials.Name = "rmBillofMaterials"
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem13 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip13 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem13.Text = "Bill of Materials"
        ToolTipItem13.LeftIndent = 6
        ToolTipItem13.Text = "Edit-View parts used by the current asset"
        superToolTip13.Items.Add(ToolTipTitleItem13)
        superToolTip13.Items.Add(ToolTipItem13)
        Me.rmBillofMaterials.SuperTip = superToolTip13
        '
        'rbMaterials_SubAssemblies
        '
        Me.rbMaterials_SubAssemblies.Caption = "Sub-Assembly Materials List"
        Me.rbMaterials_SubAssemblies.Id = 21
        Me.rbMaterials_SubAssemblies.ImageIndex = 10
        Me.rbMaterials_SubAssemblies.Name = "rbMaterials_SubAssemblies"
        '
        'rmAssetNotes
        '
        Me.rmAssetNotes.Caption = "Asset's Notes"
        Me.rmAssetNotes.Id = 22
        Me.rmAssetNotes.LargeImageIndex = 11
        Me.rmAssetNotes.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.bnNotes), New DevExpress.XtraBars.LinkPersistInfo(Me.rbAssemblyNotes)})
        Me.rmAssetNotes.Name = "rmAssetNotes"
        Dim ToolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem14 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip14 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem14.Text = "Asset's Notes"
        ToolTipItem14.LeftIndent = 6
        ToolTipItem14.Text = "View-Edit notes for the current asset"
        superToolTip14.Items.Add(ToolTipTitleItem14)
        superToolTip14.Items.Add(ToolTipItem14)
        Me.rmAssetNotes.SuperTip = superToolTip14
        '
        'rbAssemblyNotes
        '
        Me.rbAssemblyNotes.Caption = "Sub-Assembly Notes"
        Me.rbAssemblyNotes.Id = 23
        Me.rbAssemblyNotes.ImageIndex = 10
        Me.rbAssemblyNotes.Name = "rbAssemblyNotes"
        '
        'rbCopyAsset
        '
        Me.rbCopyAsset.Caption = "Copy Asset Record"
        Me.rbCopyAsset.Id = 24
        Me.rbCopyAsset.LargeImageIndex = 12
        Me.rbCopyAsset.Name = "rbCopyAsset"
        Dim ToolTipTitleItem15 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem15 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip15 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem15.Text = "Copy Asset Record"
        ToolTipItem15.LeftIndent = 6
        ToolTipItem15.Text = "Makes a memory copy of the current asset"
        superToolTip15.Items.Add(ToolTipTitleItem15)
        superToolTip15.Items.Add(ToolTipItem15)
        Me.rbCopyAsset.SuperTip = superToolTip15
        '
        'rbPasteAsset
        '
        Me.rbPasteAsset.Caption = "Paste Record"
        Me.rbPasteAsset.Enabled = False
        Me.rbPasteAsset.Id = 25
        Me.rbPasteAsset.LargeImageIndex = 13
        Me.rbPasteAsset.Name = "rbPasteAsset"
        Dim ToolTipTitleItem16 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem16 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip16 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem16.Text = "Paste Record"
        ToolTipItem16.LeftIndent = 6
        ToolTipItem16.Text = "Pastes a copied asset record in to the current record"
        superToolTip16.Items.Add(ToolTipTitleItem16)
        superToolTip16.Items.Add(ToolTipItem16)
        Me.rbPasteAsset.SuperTip = superToolTip16
        '
        'rmAssemblyPrintOptions
        '
        Me.rmAssemblyPrintOptions.Caption = "Sub Assembly Print Options"
        Me.rmAssemblyPrintOptions.Description = "Provides various print options "
        Me.rmAssemblyPrintOptions.Id = 30
        Me.rmAssemblyPrintOptions.LargeImageIndex = 2
        Me.rmAssemblyPrintOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbAssPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbAssQuickPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbAssPreview)})
        Me.rmAssemblyPrintOptions.Name = "rmAssemblyPrintOptions"
        '
        'rbAssPrint
        '
        Me.rbAssPrint.Caption = "Print Record"
        Me.rbAssPrint.Description = "Select a printer, number of copies, and other options prior to printing"
        Me.rbAssPrint.Id = 31
        Me.rbAssPrint.LargeImageIndex = 2
        Me.rbAssPrint.Name = "rbAssPrint"
        '
        'rbAssQuickPrint
        '
        Me.rbAssQuickPrint.Caption = "Quick Print"
        Me.rbAssQuickPrint.Description = "Sends a copy of the document to the default printer"
        Me.rbAssQuickPrint.Id = 32
        Me.rbAssQuickPrint.LargeImageIndex = 4
        Me.rbAssQuickPrint.Name = "rbAssQuickPrint"
        '
        'rbAssPreview
        '
        Me.rbAssPreview.Caption = "Print Preview"
        Me.rbAssPreview.Description = "Allows the prviewing of a document prior to printing"
        Me.rbAssPreview.Id = 33
        Me.rbAssPreview.LargeImageIndex = 3
        Me.rbAssPreview.Name = "rbAssPreview"
        '
        'rbFilterWizard
        '
        Me.rbFilterWizard.Caption = "Filter Wizard"
        Me.rbFilterWizard.Id = 34
        Me.rbFilterWizard.LargeImageIndex = 15
        Me.rbFilterWizard.Name = "rbFilterWizard"
        Dim ToolTipTitleItem17 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem17 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip17 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem17.Text = "Filter Wizard"
        ToolTipItem17.LeftIndent = 6
        ToolTipItem17.Text = "Opens the custom filter wizard"
        superToolTip17.Items.Add(ToolTipTitleItem17)
        superToolTip17.Items.Add(ToolTipItem17)
        Me.rbFilterWizard.SuperTip = superToolTip17
        '
        'rbReportWizard
        '
        Me.rbReportWizard.Caption = "Report Wizard (PDF)"
        Me.rbReportWizard.Id = 35
        Me.rbReportWizard.ImageIndex = 17
        Me.rbReportWizard.LargeImageIndex = 14
        Me.rbReportWizard.Name = "rbReportWizard"
        Dim ToolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem18 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip18 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem18.Text = "Report Wizard"
        ToolTipItem18.LeftIndent = 6
        ToolTipItem18.Text = "Create a report on custom criteria"
        superToolTip18.Items.Add(ToolTipTitleItem18)
        superToolTip18.Items.Add(ToolTipItem18)
        Me.rbReportWizard.SuperTip = superToolTip18
        '
        'rbDefaultSort
        '
        Me.rbDefaultSort.Caption = "Default Filter"
        Me.rbDefaultSort.Id = 36
        Me.rbDefaultSort.LargeImageIndex = 16
        Me.rbDefaultSort.Name = "rbDefaultSort"
        Dim ToolTipTitleItem19 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem19 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem19.Text = "Default Filter"
        ToolTipItem19.LeftIndent = 6
        ToolTipItem19.Text = "Filters the records using default settings"
        superToolTip19.Items.Add(ToolTipTitleItem19)
        superToolTip19.Items.Add(ToolTipItem19)
        Me.rbDefaultSort.SuperTip = superToolTip19
        '
        'rbRptWorkOrders
        '
        Me.rbRptWorkOrders.Caption = "Assigned Work Orders"
        Me.rbRptWorkOrders.Id = 37
        Me.rbRptWorkOrders.LargeImageIndex = 9
        Me.rbRptWorkOrders.Name = "rbRptWorkOrders"
        Dim ToolTipTitleItem20 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem20 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem20.Text = "Assigned Work Orders"
        ToolTipItem20.LeftIndent = 6
        ToolTipItem20.Text = "Report based on current asset's assigned work orders"
        superToolTip20.Items.Add(ToolTipTitleItem20)
        superToolTip20.Items.Add(ToolTipItem20)
        Me.rbRptWorkOrders.SuperTip = superToolTip20
        '
        'rbRptAssetMaterials
        '
        Me.rbRptAssetMaterials.Caption = "Primary Asset Bill of Materials"
        Me.rbRptAssetMaterials.Id = 38
        Me.rbRptAssetMaterials.ImageIndex = 11
        Me.rbRptAssetMaterials.Name = "rbRptAssetMaterials"
        '
        'rbRptAssemblyMaterials
        '
        Me.rbRptAssemblyMaterials.Caption = "Sub-Assembly Bill of Materials"
        Me.rbRptAssemblyMaterials.Id = 39
        Me.rbRptAssemblyMaterials.ImageIndex = 10
        Me.rbRptAssemblyMaterials.Name = "rbRptAssemblyMaterials"
        Me.rbRptAssemblyMaterials.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'rbReportMaterials
        '
        Me.rbReportMaterials.Caption = "Bill of Materials"
        Me.rbReportMaterials.Id = 40
        Me.rbReportMaterials.LargeImageIndex = 8
        Me.rbReportMaterials.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbRptAssetMaterials), New DevExpress.XtraBars.LinkPersistInfo(Me.rbRptAssemblyMaterials)})
        Me.rbReportMaterials.Name = "rbReportMaterials"
        Dim ToolTipTitleItem21 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem21 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem21.Text = "Bill of Materials"
        ToolTipItem21.LeftIndent = 6
        ToolTipItem21.Text = "Parts used by current asset"
        superToolTip21.Items.Add(ToolTipTitleItem21)
        superToolTip21.Items.Add(ToolTipItem21)
        Me.rbReportMaterials.SuperTip = superToolTip21
        '
        'rbRptPrintHistory
        '
        Me.rbRptPrintHistory.Caption = "History Log"
        Me.rbRptPrintHistory.Id = 41
        Me.rbRptPrintHistory.LargeImageIndex = 17
        Me.rbRptPrintHistory.Name = "rbRptPrintHistory"
        Dim ToolTipTitleItem22 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem22 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip22 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem22.Text = "History"
        ToolTipItem22.LeftIndent = 6
        ToolTipItem22.Text = "Print a date range of log entries"
        superToolTip22.Items.Add(ToolTipTitleItem22)
        superToolTip22.Items.Add(ToolTipItem22)
        Me.rbRptPrintHistory.SuperTip = superToolTip22
        '
        'rbRptPredictive
        '
        Me.rbRptPredictive.Caption = "Predictive Maintenance"
        Me.rbRptPredictive.Id = 42
        Me.rbRptPredictive.LargeImageIndex = 19
        Me.rbRptPredictive.Name = "rbRptPredictive"
        Dim ToolTipTitleItem23 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem23 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip23 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem23.Text = "Predictive Maintenance"
        ToolTipItem23.LeftIndent = 6
        ToolTipItem23.Text = "Tries to predict part failure based on past replacements"
        superToolTip23.Items.Add(ToolTipTitleItem23)
        superToolTip23.Items.Add(ToolTipItem23)
        Me.rbRptPredictive.SuperTip = superToolTip23
        '
        'rbDocuments
        '
        Me.rbDocuments.Caption = "Documents Database"
        Me.rbDocuments.Id = 43
        Me.rbDocuments.LargeImageIndex = 20
        Me.rbDocuments.Name = "rbDocuments"
        '
        'rbPrintProperty
        '
        Me.rbPrintProperty.Caption = "Property Info"
        Me.rbPrintProperty.Id = 44
        Me.rbPrintProperty.LargeImageIndex = 21
        Me.rbPrintProperty.Name = "rbPrintProperty"
        Dim ToolTipTitleItem24 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem24 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip24 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem24.Text = "Property Information"
        ToolTipItem24.LeftIndent = 6
        ToolTipItem24.Text = "Prints information about the property the asset is assigned."
        superToolTip24.Items.Add(ToolTipTitleItem24)
        superToolTip24.Items.Add(ToolTipItem24)
        Me.rbPrintProperty.SuperTip = superToolTip24
        '
        'rbPrintBarcode
        '
        Me.rbPrintBarcode.Caption = "Print Barcode"
        Me.rbPrintBarcode.Id = 45
        Me.rbPrintBarcode.LargeImageIndex = 22
        Me.rbPrintBarcode.Name = "rbPrintBarcode"
        Dim ToolTipTitleItem25 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem25 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip25 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem25.Text = "Print Bar Code"
        ToolTipItem25.LeftIndent = 6
        ToolTipItem25.Text = "Prints bar code labels"
        superToolTip25.Items.Add(ToolTipTitleItem25)
        superToolTip25.Items.Add(ToolTipItem25)
        Me.rbPrintBarcode.SuperTip = superToolTip25
        '
        'rbFilterMeters
        '
        Me.rbFilterMeters.Caption = "Use Meters"
        Me.rbFilterMeters.Id = 46
        Me.rbFilterMeters.LargeImageIndex = 23
        Me.rbFilterMeters.Name = "rbFilterMeters"
        Dim ToolTipTitleItem26 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem26 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip26 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem26.Text = "Uses Meter"
        ToolTipItem26.LeftIndent = 6
        ToolTipItem26.Text = "Displays only those assets that use meters"
        superToolTip26.Items.Add(ToolTipTitleItem26)
        superToolTip26.Items.Add(ToolTipItem26)
        Me.rbFilterMeters.SuperTip = superToolTip26
        '
        'rbAddRecord
        '
        Me.rbAddRecord.Caption = "Add New"
        Me.rbAddRecord.Id = 49
        Me.rbAddRecord.LargeImageIndex = 24
        Me.rbAddRecord.Name = "rbAddRecord"
        Dim ToolTipTitleItem27 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem27 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip27 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem27.Text = "Add New"
        ToolTipItem27.LeftIndent = 6
        ToolTipItem27.Text = "Creates a new blank record"
        superToolTip27.Items.Add(ToolTipTitleItem27)
        superToolTip27.Items.Add(ToolTipItem27)
        Me.rbAddRecord.SuperTip = superToolTip27
        '
        'rbSaveChanges
        '
        Me.rbSaveChanges.Caption = "Save Changes"
        Me.rbSaveChanges.Id = 50
        Me.rbSaveChanges.LargeImageIndex = 25
        Me.rbSaveChanges.Name = "rbSaveChanges"
        Dim ToolTipTitleItem28 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem28 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip28 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem28.Text = "Save Changes"
        ToolTipItem28.LeftIndent = 6
        ToolTipItem28.Text = "Post recent changes to the database"
        superToolTip28.Items.Add(ToolTipTitleItem28)
        superToolTip28.Items.Add(ToolTipItem28)
        Me.rbSaveChanges.SuperTip = superToolTip28
        '
        'rbFilterSelected
        '
        Me.rbFilterSelected.Caption = "Selected Records"
        Me.rbFilterSelected.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbFilterSelected.Id = 53
        Me.rbFilterSelected.LargeImageIndex = 28
        Me.rbFilterSelected.Name = "rbFilterSelected"
        Dim ToolTipTitleItem29 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem29 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip29 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem29.Text = "Selected Records"
        ToolTipItem29.LeftIndent = 6
        ToolTipItem29.Text = "Shows all assets that have the 'Selected' option checked."
        superToolTip29.Items.Add(ToolTipTitleItem29)
        superToolTip29.Items.Add(ToolTipItem29)
        Me.rbFilterSelected.SuperTip = superToolTip29
        '
        'rbFind
        '
        Me.rbFind.Caption = "Search"
        Me.rbFind.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbFind.Id = 54
        Me.rbFind.LargeImageIndex = 29
        Me.rbFind.Name = "rbFind"
        Dim ToolTipTitleItem30 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem30 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip30 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem30.Text = "Search"
        ToolTipItem30.LeftIndent = 6
        ToolTipItem30.Text = "Invokes the search/find routine on the Lookup Grid."
        superToolTip30.Items.Add(ToolTipTitleItem30)
        superToolTip30.Items.Add(ToolTipItem30)
        Me.rbFind.SuperTip = superToolTip30
        '
        'rbFuelUsage
        '
        Me.rbFuelUsage.Caption = "Fuel Usage Log"
        Me.rbFuelUsage.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbFuelUsage.Id = 56
        Me.rbFuelUsage.LargeImageIndex = 32
        Me.rbFuelUsage.Name = "rbFuelUsage"
        Dim ToolTipTitleItem31 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem31 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim superToolTip31 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        ToolTipTitleItem31.Text = "Fuel Usage Log "
        ToolTipItem31.LeftIndent = 6
        ToolTipItem31.Text = "– Allows you to track the fuel usage as it applies to the current asset."
        superToolTip31.Items.Add(ToolTipTitleItem31)
        superToolTip31.Items.Add(ToolTipItem31)
        Me.rbFuelUsage.SuperTip = superToolTip31
        '
        'rbTripLog
        '
        Me.rbTripLog.Caption = "Trip Log"
        Me.rbTripLog.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbTripLog.Id = 57
        Me.rbTripLog.LargeImageIndex = 31
        Me.rbTripLog.Name = "rbTripLog"
        '
        'frmMainAssets
        '
        Me.ClientSize = New System.Drawing.Size(1259, 653)
        Me.Name = "frmMainAssets"
        CType(Me.LayoutControlItem50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpAppraisal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupAppraisal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOriginalValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAppraisalDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAppraisalValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSalvageValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLifeTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem60, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem59, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpPurchase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPurchaseType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPurchaseDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPurchaseCost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPurchaseVendor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPurchasePONo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupProperty, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPropertyDescription, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPropertyAddress1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPropertyAddress2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPropertyCity, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPropertyState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPropertyContact, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPropertyContactTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPropertyPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPropertyPostal, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabBarcode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupBarcode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBarcodeText, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpDisposition, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCurrentStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDateDisposed, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSalesPrice, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabHistory.ResumeLayout(False)
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl4.ResumeLayout(False)
        CType(Me.dateHistory.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateHistory.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEquipLog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.memoHistoryDetails.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridHistory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupHistoryLog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLogGrid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupHistoryDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblHistoryDetails, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblLogDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabbedControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabOptions.ResumeLayout(False)
        Me.tabSubs.ResumeLayout(False)
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.ngFilters, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
