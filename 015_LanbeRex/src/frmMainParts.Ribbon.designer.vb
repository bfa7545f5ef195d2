Partial Class frmMainParts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough> _
    Private Sub InitializeComponentRibbon()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainParts))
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
        '
        'RibbonControl1
        '
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.rbDBFirst, Me.rbDBPrevious, Me.rbDBNext, Me.rbDBLast, Me.rbDBAdd, Me.rbDBDelete, Me.rbDBPost, Me.rbDBCancel, Me.rbClipPaste, Me.rbClipCopy, Me.rbClipCut, Me.lblRecordxOFx, Me.lblCurrentRecord, Me.rbPartsCheckout, Me.rbPartLookup, Me.rbPartNotes, Me.rbModuleSettings, Me.rbExitModule, Me.rbSortUnderstock, Me.rbSortDefault, Me.rbSortLocation, Me.rbSortClassifications, Me.rbPrintRecord, Me.rbQuickPrint, Me.rbPrintPreview, Me.rmPrintOptions, Me.rbInventoryReportPDF, Me.rbRepordWizard, Me.rbUnderstckReport, Me.rbReportMovement, Me.rbReportCheckedout, Me.rbReportWorkOrders, Me.rbFilterWizard, Me.rbGroupsReport, Me.rbEquipReport, Me.rbPrintBarCode, Me.rbAddNew, Me.rbSaveChanges, Me.rmSpecialFields, Me.rbSpecialLists, Me.rbSpecialCurrent, Me.rbSearch, Me.rbScanCheckout, Me.rbRefresh, Me.rbFilterSelected, Me.mnuDeleteRecord, Me.mnuDeleteRange, Me.mnuMoveDeleteRecord, Me.mnuMoveDeleteRange, Me.rmGridOptions, Me.rbGridPrint, Me.rbGridSave, Me.rbGridReset, Me.rmHelp, Me.rbHelp, Me.rbBrowseHelp, Me.rbInventoryTransfer, Me.mnuInventoryReport, Me.rbInventoryReportExcel, Me.rbRptMovebyDates, Me.menuMoveByDates, Me.rbRptMovebyInventory, Me.rbBuyGridPrint, Me.rbBuyGridSave, Me.rbBuyGridReset, Me.rbAbout})
        Me.RibbonControl1.LargeImages = Me.largeImages
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 35
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.PageHeaderItemLinks.Add(Me.rmHelp)
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.pageHome, Me.pageFilters, Me.pageReports})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControl1.ShowExpandCollapseButton = DevExpress.Utils.DefaultBoolean.[True]
        Me.RibbonControl1.Size = New System.Drawing.Size(1259, 145)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBFirst)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBPrevious)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBNext)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBLast)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBAdd, True)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBDelete)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBPost, True)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBCancel)
        '
        'ApplicationMenu1
        '
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmPrintOptions)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmSpecialFields, True)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmGridOptions)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rbExitModule, True)
        Me.ApplicationMenu1.Name = "ApplicationMenu1"
        Me.ApplicationMenu1.Ribbon = Me.RibbonControl1
        '
        'rmPrintOptions
        '
        Me.rmPrintOptions.Caption = "Print Options"
        Me.rmPrintOptions.Description = "Provides various print options"
        Me.rmPrintOptions.Id = 26
        Me.rmPrintOptions.LargeImageIndex = 10
        Me.rmPrintOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintRecord), New DevExpress.XtraBars.LinkPersistInfo(Me.rbQuickPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintPreview)})
        Me.rmPrintOptions.Name = "rmPrintOptions"
        '
        'rbPrintRecord
        '
        Me.rbPrintRecord.Caption = "Print Inventory Record"
        Me.rbPrintRecord.Description = "Allows the selection of a printer, number of copies, etc before printing"
        Me.rbPrintRecord.Id = 23
        Me.rbPrintRecord.LargeImageIndex = 25
        Me.rbPrintRecord.Name = "rbPrintRecord"
        '
        'rbQuickPrint
        '
        Me.rbQuickPrint.Caption = "Quick Print"
        Me.rbQuickPrint.Description = "Sends the current part information to the default printer"
        Me.rbQuickPrint.Id = 24
        Me.rbQuickPrint.LargeImageIndex = 12
        Me.rbQuickPrint.Name = "rbQuickPrint"
        '
        'rbPrintPreview
        '
        Me.rbPrintPreview.Caption = "Print Preview"
        Me.rbPrintPreview.Description = "Allows the preview of part information before printing"
        Me.rbPrintPreview.Id = 25
        Me.rbPrintPreview.LargeImageIndex = 11
        Me.rbPrintPreview.Name = "rbPrintPreview"
        '
        'rmSpecialFields
        '
        Me.rmSpecialFields.Caption = "Manage Special Fields"
        Me.rmSpecialFields.Description = "Manage User Defined Fields"
        Me.rmSpecialFields.Id = 39
        Me.rmSpecialFields.LargeImageIndex = 27
        Me.rmSpecialFields.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbSpecialCurrent), New DevExpress.XtraBars.LinkPersistInfo(Me.rbSpecialLists)})
        Me.rmSpecialFields.Name = "rmSpecialFields"
        '
        'rbSpecialCurrent
        '
        Me.rbSpecialCurrent.Caption = "Manage Selected Fields"
        Me.rbSpecialCurrent.Description = "Manage the Selected Special Fields Titles"
        Me.rbSpecialCurrent.Id = 41
        Me.rbSpecialCurrent.LargeImageIndex = 28
        Me.rbSpecialCurrent.Name = "rbSpecialCurrent"
        '
        'rbSpecialLists
        '
        Me.rbSpecialLists.Caption = "Manage Special Lists"
        Me.rbSpecialLists.Description = "Manages Special User Fields Lists or Groups"
        Me.rbSpecialLists.Id = 40
        Me.rbSpecialLists.LargeImageIndex = 29
        Me.rbSpecialLists.Name = "rbSpecialLists"
        '
        'rmGridOptions
        '
        Me.rmGridOptions.Caption = "Main Lookup Grid Options"
        Me.rmGridOptions.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmGridOptions.Description = "Allows you to save the current layout or print the grid"
        Me.rmGridOptions.Id = 51
        Me.rmGridOptions.LargeImageIndex = 41
        Me.rmGridOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridSave), New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridReset)})
        Me.rmGridOptions.Name = "rmGridOptions"
        '
        'rbGridPrint
        '
        Me.rbGridPrint.Caption = "Print Lookup Grid"
        Me.rbGridPrint.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbGridPrint.Description = "Provides a print preview if the current lookup grid"
        Me.rbGridPrint.Id = 52
        Me.rbGridPrint.ImageIndex = 20
        Me.rbGridPrint.LargeImageIndex = 42
        Me.rbGridPrint.Name = "rbGridPrint"
        '
        'rbGridSave
        '
        Me.rbGridSave.Caption = "Save Grid Layout"
        Me.rbGridSave.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbGridSave.Description = "Saves the current grid layout to be reopened on next load"
        Me.rbGridSave.Id = 53
        Me.rbGridSave.ImageIndex = 21
        Me.rbGridSave.LargeImageIndex = 43
        Me.rbGridSave.Name = "rbGridSave"
        '
        'rbGridReset
        '
        Me.rbGridReset.Caption = "Reset Grid Layout"
        Me.rbGridReset.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbGridReset.Description = "Resets the lookup grid to default settings"
        Me.rbGridReset.Id = 54
        Me.rbGridReset.ImageIndex = 22
        Me.rbGridReset.LargeImageIndex = 44
        Me.rbGridReset.Name = "rbGridReset"
        '
        'rbExitModule
        '
        Me.rbExitModule.Caption = "Exit Module"
        Me.rbExitModule.Description = "Closes the Inventory module"
        Me.rbExitModule.Id = 18
        Me.rbExitModule.LargeImageIndex = 4
        Me.rbExitModule.Name = "rbExitModule"
        ToolTipTitleItem1.Text = "Exit Module"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = " - Close and exits the module."
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.rbExitModule.SuperTip = SuperToolTip1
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
        Me.smallImages.Images.SetKeyName(10, "Barcode scanning16h.ico")
        Me.smallImages.Images.SetKeyName(11, "Check out cart16h.png")
        Me.smallImages.Images.SetKeyName(12, "funnel16h.png")
        Me.smallImages.Images.SetKeyName(13, "PrintPreview16h.png")
        Me.smallImages.Images.SetKeyName(14, "Report Wizard 24h.png")
        Me.smallImages.Images.SetKeyName(15, "Delete_16x16.png")
        Me.smallImages.Images.SetKeyName(16, "_Help_16h.png")
        Me.smallImages.Images.SetKeyName(17, "_Help16h.png")
        Me.smallImages.Images.SetKeyName(18, "PDF16.png")
        Me.smallImages.Images.SetKeyName(19, "excel16h.png")
        Me.smallImages.Images.SetKeyName(20, "Print16.png")
        Me.smallImages.Images.SetKeyName(21, "Save16.png")
        Me.smallImages.Images.SetKeyName(22, "Undo16h.png")
        Me.smallImages.Images.SetKeyName(23, "about16_h.png")
        '
        'rbDBFirst
        '
        Me.rbDBFirst.Caption = "Move First"
        Me.rbDBFirst.Id = 1
        Me.rbDBFirst.ImageIndex = 2
        Me.rbDBFirst.Name = "rbDBFirst"
        ToolTipTitleItem2.Text = "Move First"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Moves to the first record"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.rbDBFirst.SuperTip = SuperToolTip2
        '
        'rbDBPrevious
        '
        Me.rbDBPrevious.Caption = "Move Previous"
        Me.rbDBPrevious.Id = 2
        Me.rbDBPrevious.ImageIndex = 7
        Me.rbDBPrevious.Name = "rbDBPrevious"
        ToolTipTitleItem3.Text = "Move Previous"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Move to the previous record"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.rbDBPrevious.SuperTip = SuperToolTip3
        '
        'rbDBNext
        '
        Me.rbDBNext.Caption = "Move Next"
        Me.rbDBNext.Id = 3
        Me.rbDBNext.ImageIndex = 5
        Me.rbDBNext.Name = "rbDBNext"
        ToolTipTitleItem4.Text = "Move Next"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Moves to the next record"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.rbDBNext.SuperTip = SuperToolTip4
        '
        'rbDBLast
        '
        Me.rbDBLast.Caption = "Move Last"
        Me.rbDBLast.Id = 4
        Me.rbDBLast.ImageIndex = 4
        Me.rbDBLast.Name = "rbDBLast"
        ToolTipTitleItem5.Text = "Move Last"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Moves to the last record"
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.rbDBLast.SuperTip = SuperToolTip5
        '
        'rbDBAdd
        '
        Me.rbDBAdd.Caption = "Add New"
        Me.rbDBAdd.Id = 5
        Me.rbDBAdd.ImageIndex = 3
        Me.rbDBAdd.Name = "rbDBAdd"
        ToolTipTitleItem6.Text = "Add New"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Creates a new record"
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.rbDBAdd.SuperTip = SuperToolTip6
        '
        'rbDBDelete
        '
        Me.rbDBDelete.Caption = "Delete Record"
        Me.rbDBDelete.Id = 6
        Me.rbDBDelete.ImageIndex = 1
        Me.rbDBDelete.Name = "rbDBDelete"
        ToolTipTitleItem7.Text = "Delete Record"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Deletes the selected record"
        SuperToolTip7.Items.Add(ToolTipTitleItem7)
        SuperToolTip7.Items.Add(ToolTipItem7)
        Me.rbDBDelete.SuperTip = SuperToolTip7
        '
        'rbDBPost
        '
        Me.rbDBPost.Caption = "Post Changes"
        Me.rbDBPost.Id = 7
        Me.rbDBPost.ImageIndex = 6
        Me.rbDBPost.Name = "rbDBPost"
        ToolTipTitleItem8.Text = "Post Changes"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Saves recent changes"
        SuperToolTip8.Items.Add(ToolTipTitleItem8)
        SuperToolTip8.Items.Add(ToolTipItem8)
        Me.rbDBPost.SuperTip = SuperToolTip8
        '
        'rbDBCancel
        '
        Me.rbDBCancel.Caption = "Cancel Edits"
        Me.rbDBCancel.Id = 8
        Me.rbDBCancel.ImageIndex = 0
        Me.rbDBCancel.Name = "rbDBCancel"
        ToolTipTitleItem9.Text = "Cancel Edits"
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "Cancels recent changes"
        SuperToolTip9.Items.Add(ToolTipTitleItem9)
        SuperToolTip9.Items.Add(ToolTipItem9)
        Me.rbDBCancel.SuperTip = SuperToolTip9
        '
        'rbClipPaste
        '
        Me.rbClipPaste.Caption = "Paste"
        Me.rbClipPaste.Id = 9
        Me.rbClipPaste.LargeImageIndex = 0
        Me.rbClipPaste.Name = "rbClipPaste"
        '
        'rbClipCopy
        '
        Me.rbClipCopy.Caption = "Copy"
        Me.rbClipCopy.Id = 10
        Me.rbClipCopy.ImageIndex = 8
        Me.rbClipCopy.Name = "rbClipCopy"
        '
        'rbClipCut
        '
        Me.rbClipCut.Caption = "Cut"
        Me.rbClipCut.Id = 11
        Me.rbClipCut.ImageIndex = 9
        Me.rbClipCut.Name = "rbClipCut"
        '
        'lblRecordxOFx
        '
        Me.lblRecordxOFx.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lblRecordxOFx.Caption = "No Record"
        Me.lblRecordxOFx.Id = 12
        Me.lblRecordxOFx.Name = "lblRecordxOFx"
        Me.lblRecordxOFx.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblCurrentRecord
        '
        Me.lblCurrentRecord.Caption = "No Current Record"
        Me.lblCurrentRecord.Id = 13
        Me.lblCurrentRecord.Name = "lblCurrentRecord"
        Me.lblCurrentRecord.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'rbPartsCheckout
        '
        Me.rbPartsCheckout.Caption = "Parts Checkout"
        Me.rbPartsCheckout.Id = 14
        Me.rbPartsCheckout.LargeImageIndex = 1
        Me.rbPartsCheckout.Name = "rbPartsCheckout"
        ToolTipTitleItem10.Text = "Parts Checkout"
        ToolTipItem10.LeftIndent = 6
        ToolTipItem10.Text = "Check a part out"
        SuperToolTip10.Items.Add(ToolTipTitleItem10)
        SuperToolTip10.Items.Add(ToolTipItem10)
        Me.rbPartsCheckout.SuperTip = SuperToolTip10
        '
        'rbPartLookup
        '
        Me.rbPartLookup.Caption = "Parts Lookup"
        Me.rbPartLookup.Id = 15
        Me.rbPartLookup.LargeImageIndex = 2
        Me.rbPartLookup.Name = "rbPartLookup"
        ToolTipTitleItem11.Text = "Parts Lookup"
        ToolTipItem11.LeftIndent = 6
        ToolTipItem11.Text = "Allows locating parts by groups."
        SuperToolTip11.Items.Add(ToolTipTitleItem11)
        SuperToolTip11.Items.Add(ToolTipItem11)
        Me.rbPartLookup.SuperTip = SuperToolTip11
        '
        'rbPartNotes
        '
        Me.rbPartNotes.Caption = "Current Notes"
        Me.rbPartNotes.Id = 16
        Me.rbPartNotes.LargeImageIndex = 3
        Me.rbPartNotes.Name = "rbPartNotes"
        ToolTipTitleItem12.Text = "Current Notes"
        ToolTipItem12.LeftIndent = 6
        ToolTipItem12.Text = "View or edit notes relating to the current item"
        SuperToolTip12.Items.Add(ToolTipTitleItem12)
        SuperToolTip12.Items.Add(ToolTipItem12)
        Me.rbPartNotes.SuperTip = SuperToolTip12
        '
        'rbModuleSettings
        '
        Me.rbModuleSettings.Caption = "Module Settings"
        Me.rbModuleSettings.Description = "Setup User Defined Fields"
        Me.rbModuleSettings.Id = 17
        Me.rbModuleSettings.LargeImageIndex = 5
        Me.rbModuleSettings.Name = "rbModuleSettings"
        '
        'rbSortUnderstock
        '
        Me.rbSortUnderstock.Caption = "Understock Filter"
        Me.rbSortUnderstock.Id = 19
        Me.rbSortUnderstock.LargeImageIndex = 6
        Me.rbSortUnderstock.Name = "rbSortUnderstock"
        ToolTipTitleItem13.Text = "Understock Filter"
        ToolTipItem13.LeftIndent = 6
        ToolTipItem13.Text = "Filters the database by all understock items"
        SuperToolTip13.Items.Add(ToolTipTitleItem13)
        SuperToolTip13.Items.Add(ToolTipItem13)
        Me.rbSortUnderstock.SuperTip = SuperToolTip13
        '
        'rbSortDefault
        '
        Me.rbSortDefault.Caption = "View All"
        Me.rbSortDefault.Id = 20
        Me.rbSortDefault.LargeImageIndex = 7
        Me.rbSortDefault.Name = "rbSortDefault"
        ToolTipTitleItem14.Text = "View All"
        ToolTipItem14.LeftIndent = 6
        ToolTipItem14.Text = "Shows all records within the database"
        SuperToolTip14.Items.Add(ToolTipTitleItem14)
        SuperToolTip14.Items.Add(ToolTipItem14)
        Me.rbSortDefault.SuperTip = SuperToolTip14
        '
        'rbSortLocation
        '
        Me.rbSortLocation.Caption = "Filter By Location"
        Me.rbSortLocation.Id = 21
        Me.rbSortLocation.LargeImageIndex = 8
        Me.rbSortLocation.Name = "rbSortLocation"
        ToolTipTitleItem15.Text = "Filter By Location"
        ToolTipItem15.LeftIndent = 6
        ToolTipItem15.Text = "Filters the database by a specified location"
        SuperToolTip15.Items.Add(ToolTipTitleItem15)
        SuperToolTip15.Items.Add(ToolTipItem15)
        Me.rbSortLocation.SuperTip = SuperToolTip15
        '
        'rbSortClassifications
        '
        Me.rbSortClassifications.Caption = "Filter By Classes"
        Me.rbSortClassifications.Id = 22
        Me.rbSortClassifications.LargeImageIndex = 9
        Me.rbSortClassifications.Name = "rbSortClassifications"
        ToolTipTitleItem16.Text = "Filter By Classes"
        ToolTipItem16.LeftIndent = 6
        ToolTipItem16.Text = "Filters the database by a specified classification"
        SuperToolTip16.Items.Add(ToolTipTitleItem16)
        SuperToolTip16.Items.Add(ToolTipItem16)
        Me.rbSortClassifications.SuperTip = SuperToolTip16
        '
        'rbInventoryReportPDF
        '
        Me.rbInventoryReportPDF.Caption = "PDF Format"
        Me.rbInventoryReportPDF.Id = 27
        Me.rbInventoryReportPDF.ImageIndex = 18
        Me.rbInventoryReportPDF.LargeImageIndex = 13
        Me.rbInventoryReportPDF.Name = "rbInventoryReportPDF"
        ToolTipTitleItem17.Text = "Inventory Report"
        ToolTipItem17.LeftIndent = 6
        ToolTipItem17.Text = "Creates a report on inventory items (Wizard)"
        SuperToolTip17.Items.Add(ToolTipTitleItem17)
        SuperToolTip17.Items.Add(ToolTipItem17)
        Me.rbInventoryReportPDF.SuperTip = SuperToolTip17
        '
        'rbRepordWizard
        '
        Me.rbRepordWizard.Caption = "Report Wizard"
        Me.rbRepordWizard.Id = 28
        Me.rbRepordWizard.LargeImageIndex = 14
        Me.rbRepordWizard.Name = "rbRepordWizard"
        ToolTipTitleItem18.Text = "Report Wizard"
        ToolTipItem18.LeftIndent = 6
        ToolTipItem18.Text = "Main report wizard"
        SuperToolTip18.Items.Add(ToolTipTitleItem18)
        SuperToolTip18.Items.Add(ToolTipItem18)
        Me.rbRepordWizard.SuperTip = SuperToolTip18
        '
        'rbUnderstckReport
        '
        Me.rbUnderstckReport.Caption = "Under Stock"
        Me.rbUnderstckReport.Id = 29
        Me.rbUnderstckReport.LargeImageIndex = 17
        Me.rbUnderstckReport.Name = "rbUnderstckReport"
        ToolTipTitleItem19.Text = "Under Stock"
        ToolTipItem19.LeftIndent = 6
        ToolTipItem19.Text = "Reports on all under stock items"
        SuperToolTip19.Items.Add(ToolTipTitleItem19)
        SuperToolTip19.Items.Add(ToolTipItem19)
        Me.rbUnderstckReport.SuperTip = SuperToolTip19
        '
        'rbReportMovement
        '
        Me.rbReportMovement.Caption = "Parts Movement"
        Me.rbReportMovement.Id = 30
        Me.rbReportMovement.LargeImageIndex = 15
        Me.rbReportMovement.Name = "rbReportMovement"
        ToolTipTitleItem20.Text = "Parts Movement"
        ToolTipItem20.LeftIndent = 6
        ToolTipItem20.Text = "Reports on part movement for a date range"
        SuperToolTip20.Items.Add(ToolTipTitleItem20)
        SuperToolTip20.Items.Add(ToolTipItem20)
        Me.rbReportMovement.SuperTip = SuperToolTip20
        '
        'rbReportCheckedout
        '
        Me.rbReportCheckedout.Caption = "Checked Out"
        Me.rbReportCheckedout.Id = 31
        Me.rbReportCheckedout.LargeImageIndex = 16
        Me.rbReportCheckedout.Name = "rbReportCheckedout"
        ToolTipTitleItem21.Text = "Checked Out"
        ToolTipItem21.LeftIndent = 6
        ToolTipItem21.Text = "Reports on a date range of checked out parts"
        SuperToolTip21.Items.Add(ToolTipTitleItem21)
        SuperToolTip21.Items.Add(ToolTipItem21)
        Me.rbReportCheckedout.SuperTip = SuperToolTip21
        '
        'rbReportWorkOrders
        '
        Me.rbReportWorkOrders.Caption = "Work Orders Usage"
        Me.rbReportWorkOrders.Id = 32
        Me.rbReportWorkOrders.LargeImageIndex = 18
        Me.rbReportWorkOrders.Name = "rbReportWorkOrders"
        '
        'rbFilterWizard
        '
        Me.rbFilterWizard.Caption = "Filter Wizard"
        Me.rbFilterWizard.Id = 33
        Me.rbFilterWizard.LargeImageIndex = 19
        Me.rbFilterWizard.Name = "rbFilterWizard"
        ToolTipTitleItem22.Text = "Filter Wizard"
        ToolTipItem22.LeftIndent = 6
        ToolTipItem22.Text = "Provides various filter options"
        SuperToolTip22.Items.Add(ToolTipTitleItem22)
        SuperToolTip22.Items.Add(ToolTipItem22)
        Me.rbFilterWizard.SuperTip = SuperToolTip22
        '
        'rbGroupsReport
        '
        Me.rbGroupsReport.Caption = "Report by Groups"
        Me.rbGroupsReport.Id = 34
        Me.rbGroupsReport.LargeImageIndex = 20
        Me.rbGroupsReport.Name = "rbGroupsReport"
        ToolTipTitleItem23.Text = "Report by Groups"
        ToolTipItem23.LeftIndent = 6
        ToolTipItem23.Text = "Reports on items belonging a specified group"
        SuperToolTip23.Items.Add(ToolTipTitleItem23)
        SuperToolTip23.Items.Add(ToolTipItem23)
        Me.rbGroupsReport.SuperTip = SuperToolTip23
        '
        'rbEquipReport
        '
        Me.rbEquipReport.Caption = "Equipment Assignment"
        Me.rbEquipReport.Id = 35
        Me.rbEquipReport.LargeImageIndex = 21
        Me.rbEquipReport.Name = "rbEquipReport"
        ToolTipTitleItem24.Text = "Equipment Assignments"
        ToolTipItem24.LeftIndent = 6
        ToolTipItem24.Text = "Reports on items assigned to a specified asset"
        SuperToolTip24.Items.Add(ToolTipTitleItem24)
        SuperToolTip24.Items.Add(ToolTipItem24)
        Me.rbEquipReport.SuperTip = SuperToolTip24
        '
        'rbPrintBarCode
        '
        Me.rbPrintBarCode.Caption = "Print Barcode"
        Me.rbPrintBarCode.Id = 36
        Me.rbPrintBarCode.LargeImageIndex = 22
        Me.rbPrintBarCode.Name = "rbPrintBarCode"
        ToolTipTitleItem25.Text = "Print Barcode Labels"
        ToolTipItem25.LeftIndent = 6
        ToolTipItem25.Text = "Prints barcode labels"
        SuperToolTip25.Items.Add(ToolTipTitleItem25)
        SuperToolTip25.Items.Add(ToolTipItem25)
        Me.rbPrintBarCode.SuperTip = SuperToolTip25
        '
        'rbAddNew
        '
        Me.rbAddNew.Caption = "Add New"
        Me.rbAddNew.Id = 37
        Me.rbAddNew.LargeImageIndex = 23
        Me.rbAddNew.Name = "rbAddNew"
        ToolTipTitleItem26.Text = "Add New"
        ToolTipItem26.LeftIndent = 6
        ToolTipItem26.Text = "Creates a new inventory record"
        SuperToolTip26.Items.Add(ToolTipTitleItem26)
        SuperToolTip26.Items.Add(ToolTipItem26)
        Me.rbAddNew.SuperTip = SuperToolTip26
        '
        'rbSaveChanges
        '
        Me.rbSaveChanges.Caption = "Save Changes"
        Me.rbSaveChanges.Id = 38
        Me.rbSaveChanges.LargeImageIndex = 24
        Me.rbSaveChanges.Name = "rbSaveChanges"
        ToolTipTitleItem27.Text = "Save Changes"
        ToolTipItem27.LeftIndent = 6
        ToolTipItem27.Text = "Save recent changes back to the database"
        SuperToolTip27.Items.Add(ToolTipTitleItem27)
        SuperToolTip27.Items.Add(ToolTipItem27)
        Me.rbSaveChanges.SuperTip = SuperToolTip27
        '
        'rbSearch
        '
        Me.rbSearch.Caption = "Search"
        Me.rbSearch.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbSearch.Id = 42
        Me.rbSearch.LargeImageIndex = 30
        Me.rbSearch.Name = "rbSearch"
        ToolTipTitleItem28.Text = "Search "
        ToolTipItem28.LeftIndent = 6
        ToolTipItem28.Text = "- Invokes the search/find routine on the Lookup Grid."
        SuperToolTip28.Items.Add(ToolTipTitleItem28)
        SuperToolTip28.Items.Add(ToolTipItem28)
        Me.rbSearch.SuperTip = SuperToolTip28
        '
        'rbScanCheckout
        '
        Me.rbScanCheckout.Caption = "Scan Checkout"
        Me.rbScanCheckout.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbScanCheckout.Id = 43
        Me.rbScanCheckout.LargeImageIndex = 36
        Me.rbScanCheckout.Name = "rbScanCheckout"
        ToolTipTitleItem29.Text = "Scan Checkout "
        ToolTipItem29.LeftIndent = 6
        ToolTipItem29.Text = "– Invokes the Barcode Checkout dialog for use with scanners."
        SuperToolTip29.Items.Add(ToolTipTitleItem29)
        SuperToolTip29.Items.Add(ToolTipItem29)
        Me.rbScanCheckout.SuperTip = SuperToolTip29
        '
        'rbRefresh
        '
        Me.rbRefresh.Caption = "Refresh"
        Me.rbRefresh.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbRefresh.Id = 44
        Me.rbRefresh.LargeImageIndex = 37
        Me.rbRefresh.Name = "rbRefresh"
        ToolTipTitleItem30.Text = "Refresh"
        ToolTipItem30.LeftIndent = 6
        ToolTipItem30.Text = "Forces a refresh of the current data"
        SuperToolTip30.Items.Add(ToolTipTitleItem30)
        SuperToolTip30.Items.Add(ToolTipItem30)
        Me.rbRefresh.SuperTip = SuperToolTip30
        '
        'rbFilterSelected
        '
        Me.rbFilterSelected.Caption = "Selected"
        Me.rbFilterSelected.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbFilterSelected.Id = 46
        Me.rbFilterSelected.LargeImageIndex = 39
        Me.rbFilterSelected.Name = "rbFilterSelected"
        ToolTipTitleItem31.Text = "Selected "
        ToolTipItem31.LeftIndent = 6
        ToolTipItem31.Text = "– Filters the database by all records that have the ‘Selected’ checkbox checked."
        SuperToolTip31.Items.Add(ToolTipTitleItem31)
        SuperToolTip31.Items.Add(ToolTipItem31)
        Me.rbFilterSelected.SuperTip = SuperToolTip31
        '
        'mnuDeleteRecord
        '
        Me.mnuDeleteRecord.Caption = "Delete Record"
        Me.mnuDeleteRecord.Id = 47
        Me.mnuDeleteRecord.ImageIndex = 15
        Me.mnuDeleteRecord.Name = "mnuDeleteRecord"
        '
        'mnuDeleteRange
        '
        Me.mnuDeleteRange.Caption = "Delete Date Range"
        Me.mnuDeleteRange.Id = 48
        Me.mnuDeleteRange.ImageIndex = 15
        Me.mnuDeleteRange.Name = "mnuDeleteRange"
        '
        'mnuMoveDeleteRecord
        '
        Me.mnuMoveDeleteRecord.Caption = "Delete Record"
        Me.mnuMoveDeleteRecord.Id = 49
        Me.mnuMoveDeleteRecord.ImageIndex = 15
        Me.mnuMoveDeleteRecord.Name = "mnuMoveDeleteRecord"
        '
        'mnuMoveDeleteRange
        '
        Me.mnuMoveDeleteRange.Caption = "Delete Date Range"
        Me.mnuMoveDeleteRange.CausesValidation = True
        Me.mnuMoveDeleteRange.Id = 50
        Me.mnuMoveDeleteRange.ImageIndex = 15
        Me.mnuMoveDeleteRange.Name = "mnuMoveDeleteRange"
        '
        'rmHelp
        '
        Me.rmHelp.Caption = "Help"
        Me.rmHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmHelp.Id = 55
        Me.rmHelp.ImageIndex = 16
        Me.rmHelp.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbHelp), New DevExpress.XtraBars.LinkPersistInfo(Me.rbBrowseHelp), New DevExpress.XtraBars.LinkPersistInfo(Me.rbAbout)})
        Me.rmHelp.Name = "rmHelp"
        '
        'rbHelp
        '
        Me.rbHelp.Caption = "Module Help"
        Me.rbHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbHelp.Id = 56
        Me.rbHelp.ImageIndex = 16
        Me.rbHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.rbHelp.Name = "rbHelp"
        '
        'rbBrowseHelp
        '
        Me.rbBrowseHelp.Caption = "Browse Help Files"
        Me.rbBrowseHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbBrowseHelp.Id = 57
        Me.rbBrowseHelp.ImageIndex = 17
        Me.rbBrowseHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut((CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)))
        Me.rbBrowseHelp.Name = "rbBrowseHelp"
        '
        'rbAbout
        '
        Me.rbAbout.Caption = "About"
        Me.rbAbout.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbAbout.Id = 34
        Me.rbAbout.ImageIndex = 23
        Me.rbAbout.Name = "rbAbout"
        '
        'rbInventoryTransfer
        '
        Me.rbInventoryTransfer.Caption = "Inventory Transfer"
        Me.rbInventoryTransfer.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbInventoryTransfer.Id = 1
        Me.rbInventoryTransfer.LargeImageIndex = 45
        Me.rbInventoryTransfer.Name = "rbInventoryTransfer"
        ToolTipTitleItem32.Text = "Inventory Transfer"
        ToolTipItem32.LeftIndent = 6
        ToolTipItem32.Text = "Allows the transfer of inventory between warehouses"
        SuperToolTip32.Items.Add(ToolTipTitleItem32)
        SuperToolTip32.Items.Add(ToolTipItem32)
        Me.rbInventoryTransfer.SuperTip = SuperToolTip32
        '
        'mnuInventoryReport
        '
        Me.mnuInventoryReport.Caption = "Inventory Report"
        Me.mnuInventoryReport.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.mnuInventoryReport.Id = 2
        Me.mnuInventoryReport.LargeImageIndex = 13
        Me.mnuInventoryReport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbInventoryReportPDF), New DevExpress.XtraBars.LinkPersistInfo(Me.rbInventoryReportExcel)})
        Me.mnuInventoryReport.Name = "mnuInventoryReport"
        '
        'rbInventoryReportExcel
        '
        Me.rbInventoryReportExcel.Caption = "Excel Format"
        Me.rbInventoryReportExcel.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbInventoryReportExcel.Id = 27
        Me.rbInventoryReportExcel.ImageIndex = 19
        Me.rbInventoryReportExcel.Name = "rbInventoryReportExcel"
        '
        'rbRptMovebyDates
        '
        Me.rbRptMovebyDates.Caption = "Movement Summary (Excel)"
        Me.rbRptMovebyDates.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbRptMovebyDates.Id = 28
        Me.rbRptMovebyDates.ImageIndex = 11
        Me.rbRptMovebyDates.LargeImageIndex = 46
        Me.rbRptMovebyDates.Name = "rbRptMovebyDates"
        '
        'menuMoveByDates
        '
        Me.menuMoveByDates.Caption = "Movement by Dates"
        Me.menuMoveByDates.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.menuMoveByDates.Id = 29
        Me.menuMoveByDates.LargeImageIndex = 46
        Me.menuMoveByDates.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbRptMovebyInventory), New DevExpress.XtraBars.LinkPersistInfo(Me.rbRptMovebyDates)})
        Me.menuMoveByDates.Name = "menuMoveByDates"
        '
        'rbRptMovebyInventory
        '
        Me.rbRptMovebyInventory.Caption = "Inventory Movement (Excel)"
        Me.rbRptMovebyInventory.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbRptMovebyInventory.Id = 30
        Me.rbRptMovebyInventory.ImageIndex = 11
        Me.rbRptMovebyInventory.Name = "rbRptMovebyInventory"
        '
        'rbBuyGridPrint
        '
        Me.rbBuyGridPrint.Caption = "Print History Grid"
        Me.rbBuyGridPrint.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbBuyGridPrint.Id = 31
        Me.rbBuyGridPrint.ImageIndex = 20
        Me.rbBuyGridPrint.Name = "rbBuyGridPrint"
        '
        'rbBuyGridSave
        '
        Me.rbBuyGridSave.Caption = "Save Grid Layout"
        Me.rbBuyGridSave.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbBuyGridSave.Id = 32
        Me.rbBuyGridSave.ImageIndex = 21
        Me.rbBuyGridSave.Name = "rbBuyGridSave"
        '
        'rbBuyGridReset
        '
        Me.rbBuyGridReset.Caption = "Reset Grid Layout"
        Me.rbBuyGridReset.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbBuyGridReset.Id = 33
        Me.rbBuyGridReset.ImageIndex = 22
        Me.rbBuyGridReset.Name = "rbBuyGridReset"
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "Paste32h.png")
        Me.largeImages.Images.SetKeyName(1, "Check out cart 32h.png")
        Me.largeImages.Images.SetKeyName(2, "Goods Find32h.png")
        Me.largeImages.Images.SetKeyName(3, "Notes32h.png")
        Me.largeImages.Images.SetKeyName(4, "Close 32h.png")
        Me.largeImages.Images.SetKeyName(5, "Properties32h.png")
        Me.largeImages.Images.SetKeyName(6, "Filter_shelf_empty32h.png")
        Me.largeImages.Images.SetKeyName(7, "shelf_filter_32h.png")
        Me.largeImages.Images.SetKeyName(8, "Filter_Location_32h.png")
        Me.largeImages.Images.SetKeyName(9, "2categories_filter_32h.png")
        Me.largeImages.Images.SetKeyName(10, "Print32h.png")
        Me.largeImages.Images.SetKeyName(11, "Preview_32x32h.png")
        Me.largeImages.Images.SetKeyName(12, "Print_32x32h.png")
        Me.largeImages.Images.SetKeyName(13, "Inventory2-32h.png")
        Me.largeImages.Images.SetKeyName(14, "Report Wizard 32h.png")
        Me.largeImages.Images.SetKeyName(15, "Parts_Movement_32h.png")
        Me.largeImages.Images.SetKeyName(16, "Full basket 32h.png")
        Me.largeImages.Images.SetKeyName(17, "shelf_empty_32h.png")
        Me.largeImages.Images.SetKeyName(18, "WorkOrder_Parts_32O_h.png")
        Me.largeImages.Images.SetKeyName(19, "funnel_wizard_32h.png")
        Me.largeImages.Images.SetKeyName(20, "Part_Groups_32h.png")
        Me.largeImages.Images.SetKeyName(21, "Crane truck 32h.png")
        Me.largeImages.Images.SetKeyName(22, "Barcode32h.png")
        Me.largeImages.Images.SetKeyName(23, "gears_add_32h.png")
        Me.largeImages.Images.SetKeyName(24, "gears_save-32h.png")
        Me.largeImages.Images.SetKeyName(25, "PrintDialog_32x32h.png")
        Me.largeImages.Images.SetKeyName(26, "Movement32h.png")
        Me.largeImages.Images.SetKeyName(27, "Special_Fields_Props_32h.png")
        Me.largeImages.Images.SetKeyName(28, "Special_Selectedh.png")
        Me.largeImages.Images.SetKeyName(29, "Special_List_32h.png")
        Me.largeImages.Images.SetKeyName(30, "Find32h.png")
        Me.largeImages.Images.SetKeyName(31, "Parts_Lookup_32h.png")
        Me.largeImages.Images.SetKeyName(32, "1Checkout_32h.png")
        Me.largeImages.Images.SetKeyName(33, "3Inventory_32h.png")
        Me.largeImages.Images.SetKeyName(34, "brilliant_construction_dryer_mixing_unit_32h.png")
        Me.largeImages.Images.SetKeyName(35, "Report_Wizard_32h.png")
        Me.largeImages.Images.SetKeyName(36, "Barcode scanner32h.png")
        Me.largeImages.Images.SetKeyName(37, "Refresh 32h.png")
        Me.largeImages.Images.SetKeyName(38, "Close2_32h.png")
        Me.largeImages.Images.SetKeyName(39, "checkbox32h.png")
        Me.largeImages.Images.SetKeyName(40, "nut+screw_32h.png")
        Me.largeImages.Images.SetKeyName(41, "table_options32h.png")
        Me.largeImages.Images.SetKeyName(42, "table_print32h.png")
        Me.largeImages.Images.SetKeyName(43, "table_save32h.png")
        Me.largeImages.Images.SetKeyName(44, "table-undo32h.png")
        Me.largeImages.Images.SetKeyName(45, "Warehouse_32h.png")
        Me.largeImages.Images.SetKeyName(46, "Parts_Movement_Dates32h.png")
        '
        'pageHome
        '
        Me.pageHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgRecords, Me.rgParts, Me.rgRefresh, Me.rgSearch, Me.rgExit})
        Me.pageHome.Name = "pageHome"
        Me.pageHome.Text = "Home"
        '
        'rgRecords
        '
        Me.rgRecords.ItemLinks.Add(Me.rbAddNew)
        Me.rgRecords.ItemLinks.Add(Me.rbSaveChanges)
        Me.rgRecords.Name = "rgRecords"
        Me.rgRecords.ShowCaptionButton = False
        Me.rgRecords.Text = "Records"
        '
        'rgParts
        '
        Me.rgParts.ItemLinks.Add(Me.rbPartsCheckout)
        Me.rgParts.ItemLinks.Add(Me.rbScanCheckout)
        Me.rgParts.ItemLinks.Add(Me.rbPartLookup)
        Me.rgParts.ItemLinks.Add(Me.rbPartNotes)
        Me.rgParts.ItemLinks.Add(Me.rbInventoryTransfer)
        Me.rgParts.Name = "rgParts"
        Me.rgParts.ShowCaptionButton = False
        Me.rgParts.Text = "Parts"
        '
        'rgRefresh
        '
        Me.rgRefresh.ItemLinks.Add(Me.rbRefresh)
        Me.rgRefresh.Name = "rgRefresh"
        Me.rgRefresh.ShowCaptionButton = False
        Me.rgRefresh.Text = "Refresh"
        '
        'rgSearch
        '
        Me.rgSearch.ItemLinks.Add(Me.rbSearch)
        Me.rgSearch.Name = "rgSearch"
        Me.rgSearch.ShowCaptionButton = False
        Me.rgSearch.Text = "Find"
        '
        'rgExit
        '
        Me.rgExit.ItemLinks.Add(Me.rbExitModule)
        Me.rgExit.Name = "rgExit"
        Me.rgExit.ShowCaptionButton = False
        Me.rgExit.Text = "Exit"
        '
        'pageFilters
        '
        Me.pageFilters.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgFilters})
        Me.pageFilters.Name = "pageFilters"
        Me.pageFilters.Text = "Filters"
        '
        'rgFilters
        '
        Me.rgFilters.ItemLinks.Add(Me.rbFilterWizard)
        Me.rgFilters.ItemLinks.Add(Me.rbSortUnderstock)
        Me.rgFilters.ItemLinks.Add(Me.rbSortDefault)
        Me.rgFilters.ItemLinks.Add(Me.rbSortLocation)
        Me.rgFilters.ItemLinks.Add(Me.rbSortClassifications)
        Me.rgFilters.ItemLinks.Add(Me.rbFilterSelected)
        Me.rgFilters.Name = "rgFilters"
        Me.rgFilters.Text = "Sorts and Filters"
        '
        'pageReports
        '
        Me.pageReports.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.groupMainReports, Me.groupUsageReports, Me.rgRptAssignments, Me.rgLabels})
        Me.pageReports.Name = "pageReports"
        Me.pageReports.Text = "Reports"
    End Sub

End Class
