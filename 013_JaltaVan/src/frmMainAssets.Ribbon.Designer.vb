Partial Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentRibbon()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainAssets))
        Dim SuperToolTip55 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem55 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem55 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip56 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem56 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem56 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip57 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem57 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem57 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip58 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem58 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem58 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip59 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem59 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem59 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip60 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem60 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem60 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip61 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem61 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem61 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip62 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem62 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem62 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip63 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem63 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem63 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip64 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem64 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem64 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip65 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem65 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem65 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip66 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem66 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem66 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip67 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem67 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem67 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip68 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem68 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem68 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip69 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem69 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem69 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip70 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem70 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem70 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        '
        'rbTripLog
        '
        ToolTipTitleItem55.Text = "Trip Log"
        ToolTipItem55.LeftIndent = 6
        ToolTipItem55.Text = " – Allows you to track a vehicle usage of trips taken."
        SuperToolTip55.Items.Add(ToolTipTitleItem55)
        SuperToolTip55.Items.Add(ToolTipItem55)
        Me.rbTripLog.SuperTip = SuperToolTip55
        '
        'rbDefaultSafety
        '
        Me.rbDefaultSafety.Caption = "Default Safety Instructions"
        Me.rbDefaultSafety.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbDefaultSafety.Id = 58
        Me.rbDefaultSafety.LargeImageIndex = 30
        Me.rbDefaultSafety.Name = "rbDefaultSafety"
        ToolTipTitleItem56.Text = "Default Safety Instructions"
        ToolTipItem56.LeftIndent = 6
        ToolTipItem56.Text = " - Allows you to assign the default safety instructions to use in the creation of " & _
    "new work orders."
        SuperToolTip56.Items.Add(ToolTipTitleItem56)
        SuperToolTip56.Items.Add(ToolTipItem56)
        Me.rbDefaultSafety.SuperTip = SuperToolTip56
        '
        'rbVendorAssignment
        '
        Me.rbVendorAssignment.Caption = "Vendor Assignment"
        Me.rbVendorAssignment.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbVendorAssignment.Id = 59
        Me.rbVendorAssignment.LargeImageIndex = 33
        Me.rbVendorAssignment.Name = "rbVendorAssignment"
        ToolTipTitleItem57.Text = "Vendor Assignment"
        ToolTipItem57.LeftIndent = 6
        ToolTipItem57.Text = " – Allow you to assign a vendor to this asset."
        SuperToolTip57.Items.Add(ToolTipTitleItem57)
        SuperToolTip57.Items.Add(ToolTipItem57)
        Me.rbVendorAssignment.SuperTip = SuperToolTip57
        '
        'rbPropertyAssignment
        '
        Me.rbPropertyAssignment.Caption = "Property Assignment"
        Me.rbPropertyAssignment.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbPropertyAssignment.Id = 60
        Me.rbPropertyAssignment.LargeImageIndex = 21
        Me.rbPropertyAssignment.Name = "rbPropertyAssignment"
        ToolTipTitleItem58.Text = "Property Assignment "
        ToolTipItem58.LeftIndent = 6
        ToolTipItem58.Text = "– Allows you to assign the current asset to a specific property."
        SuperToolTip58.Items.Add(ToolTipTitleItem58)
        SuperToolTip58.Items.Add(ToolTipItem58)
        Me.rbPropertyAssignment.SuperTip = SuperToolTip58
        '
        'rmRptFuelUsages
        '
        Me.rmRptFuelUsages.Caption = "Fuel Usage"
        Me.rmRptFuelUsages.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmRptFuelUsages.Id = 61
        Me.rmRptFuelUsages.LargeImageIndex = 32
        Me.rmRptFuelUsages.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbRptFuelCurrent), New DevExpress.XtraBars.LinkPersistInfo(Me.rbRptFuelAll)})
        Me.rmRptFuelUsages.Name = "rmRptFuelUsages"
        ToolTipTitleItem59.Text = "Fuel Usage "
        ToolTipItem59.LeftIndent = 6
        ToolTipItem59.Text = "– Reports on Fuel Usage for a given date range."
        SuperToolTip59.Items.Add(ToolTipTitleItem59)
        SuperToolTip59.Items.Add(ToolTipItem59)
        Me.rmRptFuelUsages.SuperTip = SuperToolTip59
        '
        'rbRptFuelCurrent
        '
        Me.rbRptFuelCurrent.Caption = "Current Asset"
        Me.rbRptFuelCurrent.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbRptFuelCurrent.Id = 63
        Me.rbRptFuelCurrent.Name = "rbRptFuelCurrent"
        '
        'rbRptFuelAll
        '
        Me.rbRptFuelAll.Caption = "All Assets"
        Me.rbRptFuelAll.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbRptFuelAll.Id = 64
        Me.rbRptFuelAll.Name = "rbRptFuelAll"
        '
        'rbRptTrips
        '
        Me.rbRptTrips.Caption = "Trips Report"
        Me.rbRptTrips.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbRptTrips.Id = 65
        Me.rbRptTrips.LargeImageIndex = 31
        Me.rbRptTrips.Name = "rbRptTrips"
        ToolTipTitleItem60.Text = "Trip Reports "
        ToolTipItem60.LeftIndent = 6
        ToolTipItem60.Text = "Invokes a wizard in the creation of vehicle trip reports."
        SuperToolTip60.Items.Add(ToolTipTitleItem60)
        SuperToolTip60.Items.Add(ToolTipItem60)
        Me.rbRptTrips.SuperTip = SuperToolTip60
        '
        'rmHelp
        '
        Me.rmHelp.Caption = "Help"
        Me.rmHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmHelp.Id = 70
        Me.rmHelp.ImageIndex = 14
        Me.rmHelp.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbHelp), New DevExpress.XtraBars.LinkPersistInfo(Me.rbBrowseHelp)})
        Me.rmHelp.Name = "rmHelp"
        '
        'rbHelp
        '
        Me.rbHelp.Caption = "Module Help"
        Me.rbHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbHelp.Id = 71
        Me.rbHelp.ImageIndex = 14
        Me.rbHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.rbHelp.Name = "rbHelp"
        '
        'rbBrowseHelp
        '
        Me.rbBrowseHelp.Caption = "Browse Help"
        Me.rbBrowseHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbBrowseHelp.Id = 72
        Me.rbBrowseHelp.ImageIndex = 15
        Me.rbBrowseHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1))
        Me.rbBrowseHelp.Name = "rbBrowseHelp"
        '
        'rbRefreshData
        '
        Me.rbRefreshData.Caption = "Refresh Data"
        Me.rbRefreshData.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbRefreshData.Id = 73
        Me.rbRefreshData.LargeImageIndex = 42
        Me.rbRefreshData.Name = "rbRefreshData"
        '
        'menuReportWizard
        '
        Me.menuReportWizard.Caption = "Report Wizard"
        Me.menuReportWizard.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.menuReportWizard.Id = 74
        Me.menuReportWizard.LargeImageIndex = 14
        Me.menuReportWizard.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbReportWizard), New DevExpress.XtraBars.LinkPersistInfo(Me.rbExcelReportWizard)})
        Me.menuReportWizard.Name = "menuReportWizard"
        '
        'rbExcelReportWizard
        '
        Me.rbExcelReportWizard.Caption = "Report Wizard (Excel)"
        Me.rbExcelReportWizard.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbExcelReportWizard.Id = 75
        Me.rbExcelReportWizard.ImageIndex = 16
        Me.rbExcelReportWizard.Name = "rbExcelReportWizard"
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "Close 32h.png")
        Me.largeImages.Images.SetKeyName(1, "Paste32h.png")
        Me.largeImages.Images.SetKeyName(2, "Print32h.png")
        Me.largeImages.Images.SetKeyName(3, "PrintPreview_32h.png")
        Me.largeImages.Images.SetKeyName(4, "QuickPrint32h.png")
        Me.largeImages.Images.SetKeyName(5, "Collections2_Meters_32h.png")
        Me.largeImages.Images.SetKeyName(6, "Meters2_Edit_32h.png")
        Me.largeImages.Images.SetKeyName(7, "Special_Fields_Props_32h.png")
        Me.largeImages.Images.SetKeyName(8, "Bill_of_Materials_32h.png")
        Me.largeImages.Images.SetKeyName(9, "Asset_Work_32h.png")
        Me.largeImages.Images.SetKeyName(10, "notepad32h.png")
        Me.largeImages.Images.SetKeyName(11, "Notes_32h.png")
        Me.largeImages.Images.SetKeyName(12, "EquipCopy32h.png")
        Me.largeImages.Images.SetKeyName(13, "PasteEquip32h.png")
        Me.largeImages.Images.SetKeyName(14, "Report_Wizard_32h.png")
        Me.largeImages.Images.SetKeyName(15, "FilterWizard_32h.png")
        Me.largeImages.Images.SetKeyName(16, "SortAndFilter32h.png")
        Me.largeImages.Images.SetKeyName(17, "History Log32h.png")
        Me.largeImages.Images.SetKeyName(18, "sigma_accounting_history_32.png")
        Me.largeImages.Images.SetKeyName(19, "sophistique_predictive_32h.png")
        Me.largeImages.Images.SetKeyName(20, "Document folder32h.png")
        Me.largeImages.Images.SetKeyName(21, "vista_accounting_company_32h.png")
        Me.largeImages.Images.SetKeyName(22, "Barcode32h.png")
        Me.largeImages.Images.SetKeyName(23, "Counter_32h.png")
        Me.largeImages.Images.SetKeyName(24, "Asset_Add_32h.png")
        Me.largeImages.Images.SetKeyName(25, "Asset_Save_32h.png")
        Me.largeImages.Images.SetKeyName(26, "Special_List_32h.png")
        Me.largeImages.Images.SetKeyName(27, "Special_Selectedh.png")
        Me.largeImages.Images.SetKeyName(28, "checkbox32h.png")
        Me.largeImages.Images.SetKeyName(29, "Find32.png")
        Me.largeImages.Images.SetKeyName(30, "First aid32h.png")
        Me.largeImages.Images.SetKeyName(31, "Road32h.png")
        Me.largeImages.Images.SetKeyName(32, "Fuel32h.png")
        Me.largeImages.Images.SetKeyName(33, "Engineer32h.png")
        Me.largeImages.Images.SetKeyName(34, "History_Log_32h.png")
        Me.largeImages.Images.SetKeyName(35, "flash_32h.png")
        Me.largeImages.Images.SetKeyName(36, "funnel32h.png")
        Me.largeImages.Images.SetKeyName(37, "vista_construction_rigid_dump_truck_32h.png")
        Me.largeImages.Images.SetKeyName(38, "table_options32h.png")
        Me.largeImages.Images.SetKeyName(39, "table_print32h.png")
        Me.largeImages.Images.SetKeyName(40, "table_save32h.png")
        Me.largeImages.Images.SetKeyName(41, "table-undo32h.png")
        Me.largeImages.Images.SetKeyName(42, "Refresh 32h.png")
        '
        'pageHome
        '
        Me.pageHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgRecords, Me.rgMeters, Me.rgAsset, Me.rgDocs, Me.rgDuplicate, Me.rgSearch, Me.rgExit})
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
        'rgMeters
        '
        Me.rgMeters.ItemLinks.Add(Me.rbMeterCollection)
        Me.rgMeters.ItemLinks.Add(Me.rbMetersEditor)
        Me.rgMeters.Name = "rgMeters"
        Me.rgMeters.ShowCaptionButton = False
        Me.rgMeters.Text = "Meters"
        '
        'rgAsset
        '
        Me.rgAsset.ItemLinks.Add(Me.rbBillofMaterials)
        Me.rgAsset.ItemLinks.Add(Me.rbAssetWO)
        Me.rgAsset.ItemLinks.Add(Me.bnNotes)
        Me.rgAsset.Name = "rgAsset"
        Me.rgAsset.ShowCaptionButton = False
        Me.rgAsset.Text = "Asset"
        '
        'rgDocs
        '
        Me.rgDocs.ItemLinks.Add(Me.rbDocuments)
        Me.rgDocs.Name = "rgDocs"
        Me.rgDocs.ShowCaptionButton = False
        Me.rgDocs.Text = "Documents"
        '
        'rgDuplicate
        '
        Me.rgDuplicate.ItemLinks.Add(Me.rbCopyAsset)
        Me.rgDuplicate.ItemLinks.Add(Me.rbPasteAsset)
        Me.rgDuplicate.Name = "rgDuplicate"
        Me.rgDuplicate.ShowCaptionButton = False
        Me.rgDuplicate.Text = "Duplicate"
        '
        'rgSearch
        '
        Me.rgSearch.ItemLinks.Add(Me.rbFind)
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
        Me.pageFilters.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgFilters, Me.rgRefresh})
        Me.pageFilters.Name = "pageFilters"
        Me.pageFilters.Text = "Filters"
        '
        'rgFilters
        '
        Me.rgFilters.ItemLinks.Add(Me.rbDefaultSort)
        Me.rgFilters.ItemLinks.Add(Me.rbFilterWizard)
        Me.rgFilters.ItemLinks.Add(Me.rbFilterMeters)
        Me.rgFilters.ItemLinks.Add(Me.rbFilterSelected)
        Me.rgFilters.Name = "rgFilters"
        Me.rgFilters.ShowCaptionButton = False
        Me.rgFilters.Text = "Filters"
        '
        'rgRefresh
        '
        Me.rgRefresh.ItemLinks.Add(Me.rbRefreshData)
        Me.rgRefresh.Name = "rgRefresh"
        Me.rgRefresh.ShowCaptionButton = False
        Me.rgRefresh.Text = "Data"
        '
        'pageAsset
        '
        Me.pageAsset.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgVehicle, Me.rgAssignments})
        Me.pageAsset.Name = "pageAsset"
        Me.pageAsset.Text = "Asset"
        '
        'rgVehicle
        '
        Me.rgVehicle.ItemLinks.Add(Me.rbFuelUsage)
        Me.rgVehicle.ItemLinks.Add(Me.rbTripLog)
        Me.rgVehicle.Name = "rgVehicle"
        Me.rgVehicle.ShowCaptionButton = False
        Me.rgVehicle.Text = "Vehicle"
        '
        'rgAssignments
        '
        Me.rgAssignments.ItemLinks.Add(Me.rbDefaultSafety)
        Me.rgAssignments.ItemLinks.Add(Me.rbVendorAssignment)
        Me.rgAssignments.ItemLinks.Add(Me.rbPropertyAssignment)
        Me.rgAssignments.Name = "rgAssignments"
        Me.rgAssignments.ShowCaptionButton = False
        Me.rgAssignments.Text = "Assignments"
        '
        'rpageReports
        '
        Me.rpageReports.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgMainReport, Me.rgAssetReports, Me.rgPredictive, Me.rgLabels, Me.rgRptVehicles})
        Me.rpageReports.Name = "rpageReports"
        Me.rpageReports.Text = "Reports"
        '
        'rgMainReport
        '
        Me.rgMainReport.ItemLinks.Add(Me.menuReportWizard)
        Me.rgMainReport.Name = "rgMainReport"
        Me.rgMainReport.ShowCaptionButton = False
        Me.rgMainReport.Text = "Main List"
        '
        'rgAssetReports
        '
        Me.rgAssetReports.ItemLinks.Add(Me.rbRptWorkOrders)
        Me.rgAssetReports.ItemLinks.Add(Me.rbReportMaterials)
        Me.rgAssetReports.ItemLinks.Add(Me.rbRptPrintHistory)
        Me.rgAssetReports.ItemLinks.Add(Me.rbPrintProperty)
        Me.rgAssetReports.Name = "rgAssetReports"
        Me.rgAssetReports.ShowCaptionButton = False
        Me.rgAssetReports.Text = "Asset"
        '
        'rgPredictive
        '
        Me.rgPredictive.ItemLinks.Add(Me.rbRptPredictive)
        Me.rgPredictive.Name = "rgPredictive"
        Me.rgPredictive.ShowCaptionButton = False
        Me.rgPredictive.Text = "Work Sheet"
        '
        'rgLabels
        '
        Me.rgLabels.ItemLinks.Add(Me.rbPrintBarcode)
        Me.rgLabels.Name = "rgLabels"
        Me.rgLabels.ShowCaptionButton = False
        Me.rgLabels.Text = "Labels"
        '
        'rgRptVehicles
        '
        Me.rgRptVehicles.ItemLinks.Add(Me.rmRptFuelUsages)
        Me.rgRptVehicles.ItemLinks.Add(Me.rbRptTrips)
        Me.rgRptVehicles.Name = "rgRptVehicles"
        Me.rgRptVehicles.ShowCaptionButton = False
        Me.rgRptVehicles.Text = "Vehicles"
        '
        'ribarSearch
        '
        Me.ribarSearch.AutoHeight = False
        Me.ribarSearch.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.DisplayText
        Me.ribarSearch.Name = "ribarSearch"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.HideWhenMerging = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblCurrentRecord, True)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblRecordxOFx)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 650)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1259, 32)
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.cboOwnership)
        Me.LayoutControl1.Controls.Add(Me.dateLeaseEnd)
        Me.LayoutControl1.Controls.Add(Me.dateLeaseStart)
        Me.LayoutControl1.Controls.Add(Me.ckSelected)
        Me.LayoutControl1.Controls.Add(Me.dateService)
        Me.LayoutControl1.Controls.Add(Me.cboMeterType)
        Me.LayoutControl1.Controls.Add(Me.txtMeterReading)
        Me.LayoutControl1.Controls.Add(Me.btnLeaseCompany)
        Me.LayoutControl1.Controls.Add(Me.txtWarrantyInfo)
        Me.LayoutControl1.Controls.Add(Me.btnRoom)
        Me.LayoutControl1.Controls.Add(Me.btnLocation)
        Me.LayoutControl1.Controls.Add(Me.btnMechanic)
        Me.LayoutControl1.Controls.Add(Me.btnAccount)
        Me.LayoutControl1.Controls.Add(Me.btnClassification)
        Me.LayoutControl1.Controls.Add(Me.btnBuilding)
        Me.LayoutControl1.Controls.Add(Me.btnSafetyInstructions)
        Me.LayoutControl1.Controls.Add(Me.btnSpecial)
        Me.LayoutControl1.Controls.Add(Me.btnVendor)
        Me.LayoutControl1.Controls.Add(Me.ckUseMeters)
        Me.LayoutControl1.Controls.Add(Me.txtAssetNo)
        Me.LayoutControl1.Controls.Add(Me.ckInService)
        Me.LayoutControl1.Controls.Add(Me.btnManufacturer)
        Me.LayoutControl1.Controls.Add(Me.btnCheckReference)
        Me.LayoutControl1.Controls.Add(Me.btnAutoReference)
        Me.LayoutControl1.Controls.Add(Me.txtSerialNo)
        Me.LayoutControl1.Controls.Add(Me.txtModelNo)
        Me.LayoutControl1.Controls.Add(Me.txtDescription)
        Me.LayoutControl1.Controls.Add(Me.txtReference)
        Me.LayoutControl1.Controls.Add(Me.cboManufacturer)
        Me.LayoutControl1.Controls.Add(Me.cboClassification)
        Me.LayoutControl1.Controls.Add(Me.cboAccount)
        Me.LayoutControl1.Controls.Add(Me.txtAssignedTo)
        Me.LayoutControl1.Controls.Add(Me.cboLeaseCompany)
        Me.LayoutControl1.Controls.Add(Me.cboSpecialField)
        Me.LayoutControl1.Controls.Add(Me.cboLocation)
        Me.LayoutControl1.Controls.Add(Me.cboBuilding)
        Me.LayoutControl1.Controls.Add(Me.cboRoom)
        Me.LayoutControl1.Controls.Add(Me.dateWarrantyStart)
        Me.LayoutControl1.Controls.Add(Me.dateWarrantlyEnd)
        Me.LayoutControl1.Controls.Add(Me.txtVendor)
        Me.LayoutControl1.Controls.Add(Me.txtSafetyIns)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1013, 477)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'cboOwnership
        '
        Me.cboOwnership.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsAssets, "Ownership", True))
        Me.cboOwnership.Location = New System.Drawing.Point(119, 333)
        Me.cboOwnership.MenuManager = Me.RibbonControl1
        Me.cboOwnership.Name = "cboOwnership"
        Me.cboOwnership.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboOwnership.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboOwnership.Size = New System.Drawing.Size(116, 20)
        Me.cboOwnership.StyleController = Me.LayoutControl1
        Me.cboOwnership.TabIndex = 59
        '
        'dateLeaseEnd
        '
        Me.dateLeaseEnd.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "LeaseEnd", True))
        Me.dateLeaseEnd.EditValue = Nothing
        Me.dateLeaseEnd.Location = New System.Drawing.Point(363, 383)
        Me.dateLeaseEnd.MenuManager = Me.RibbonControl1
        Me.dateLeaseEnd.Name = "dateLeaseEnd"
        Me.dateLeaseEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateLeaseEnd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateLeaseEnd.Size = New System.Drawing.Size(108, 20)
        Me.dateLeaseEnd.StyleController = Me.LayoutControl1
        Me.dateLeaseEnd.TabIndex = 58
        '
        'dateLeaseStart
        '
        Me.dateLeaseStart.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "LeaseStart", True))
        Me.dateLeaseStart.EditValue = Nothing
        Me.dateLeaseStart.Location = New System.Drawing.Point(119, 383)
        Me.dateLeaseStart.MenuManager = Me.RibbonControl1
        Me.dateLeaseStart.Name = "dateLeaseStart"
        Me.dateLeaseStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateLeaseStart.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateLeaseStart.Size = New System.Drawing.Size(115, 20)
        Me.dateLeaseStart.StyleController = Me.LayoutControl1
        Me.dateLeaseStart.TabIndex = 57
        '
        'ckSelected
        '
        Me.ckSelected.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "Selected", True))
        Me.ckSelected.Location = New System.Drawing.Point(377, 141)
        Me.ckSelected.MenuManager = Me.RibbonControl1
        Me.ckSelected.Name = "ckSelected"
        Me.ckSelected.Properties.Caption = "Selected"
        Me.ckSelected.Size = New System.Drawing.Size(104, 15)
        Me.ckSelected.StyleController = Me.LayoutControl1
        Me.ckSelected.TabIndex = 56
        '
        'dateService
        '
        Me.dateService.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "ServiceDate", True))
        Me.dateService.EditValue = Nothing
        Me.dateService.Location = New System.Drawing.Point(824, 67)
        Me.dateService.MenuManager = Me.RibbonControl1
        Me.dateService.Name = "dateService"
        Me.dateService.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateService.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateService.Size = New System.Drawing.Size(109, 20)
        Me.dateService.StyleController = Me.LayoutControl1
        Me.dateService.TabIndex = 55
        '
        'cboMeterType
        '
        Me.cboMeterType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsAssets, "MeterType", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "N2"))
        Me.cboMeterType.Location = New System.Drawing.Point(604, 67)
        Me.cboMeterType.MenuManager = Me.RibbonControl1
        Me.cboMeterType.Name = "cboMeterType"
        Me.cboMeterType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboMeterType.Properties.Items.AddRange(New Object() {"None", "Meter", "Kilometers", "Odometer", "Miles", "Hours", "Cycles"})
        Me.cboMeterType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboMeterType.Size = New System.Drawing.Size(121, 20)
        Me.cboMeterType.StyleController = Me.LayoutControl1
        Me.cboMeterType.TabIndex = 54
        '
        'txtMeterReading
        '
        Me.txtMeterReading.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "MeterValue", True))
        Me.txtMeterReading.Location = New System.Drawing.Point(604, 43)
        Me.txtMeterReading.MenuManager = Me.RibbonControl1
        Me.txtMeterReading.Name = "txtMeterReading"
        Me.txtMeterReading.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtMeterReading.Size = New System.Drawing.Size(121, 20)
        Me.txtMeterReading.StyleController = Me.LayoutControl1
        Me.txtMeterReading.TabIndex = 53
        '
        'btnLeaseCompany
        '
        Me.btnLeaseCompany.Location = New System.Drawing.Point(395, 357)
        Me.btnLeaseCompany.Name = "btnLeaseCompany"
        Me.btnLeaseCompany.Size = New System.Drawing.Size(86, 22)
        Me.btnLeaseCompany.StyleController = Me.LayoutControl1
        ToolTipTitleItem61.Text = "Select Company"
        ToolTipItem61.LeftIndent = 6
        ToolTipItem61.Text = "Select a lease company from a list"
        SuperToolTip61.Items.Add(ToolTipTitleItem61)
        SuperToolTip61.Items.Add(ToolTipItem61)
        Me.btnLeaseCompany.SuperTip = SuperToolTip61
        Me.btnLeaseCompany.TabIndex = 50
        Me.btnLeaseCompany.Text = "Manage"
        '
        'txtWarrantyInfo
        '
        Me.txtWarrantyInfo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "WarrantyInfo", True))
        Me.txtWarrantyInfo.Location = New System.Drawing.Point(604, 357)
        Me.txtWarrantyInfo.MenuManager = Me.RibbonControl1
        Me.txtWarrantyInfo.Name = "txtWarrantyInfo"
        Me.txtWarrantyInfo.Size = New System.Drawing.Size(385, 96)
        Me.txtWarrantyInfo.StyleController = Me.LayoutControl1
        Me.txtWarrantyInfo.TabIndex = 48
        Me.txtWarrantyInfo.UseOptimizedRendering = True
        '
        'btnRoom
        '
        Me.btnRoom.Location = New System.Drawing.Point(879, 264)
        Me.btnRoom.Name = "btnRoom"
        Me.btnRoom.Size = New System.Drawing.Size(110, 22)
        Me.btnRoom.StyleController = Me.LayoutControl1
        ToolTipTitleItem62.Text = "Select Room"
        ToolTipItem62.LeftIndent = 6
        ToolTipItem62.Text = "Select a room from a list"
        SuperToolTip62.Items.Add(ToolTipTitleItem62)
        SuperToolTip62.Items.Add(ToolTipItem62)
        Me.btnRoom.SuperTip = SuperToolTip62
        Me.btnRoom.TabIndex = 44
        Me.btnRoom.Text = "Manage"
        '
        'btnLocation
        '
        Me.btnLocation.Location = New System.Drawing.Point(879, 212)
        Me.btnLocation.Name = "btnLocation"
        Me.btnLocation.Size = New System.Drawing.Size(110, 22)
        Me.btnLocation.StyleController = Me.LayoutControl1
        ToolTipTitleItem63.Text = "Select Location"
        ToolTipItem63.LeftIndent = 6
        ToolTipItem63.Text = "Select a location from a list"
        SuperToolTip63.Items.Add(ToolTipTitleItem63)
        SuperToolTip63.Items.Add(ToolTipItem63)
        Me.btnLocation.SuperTip = SuperToolTip63
        Me.btnLocation.TabIndex = 42
        Me.btnLocation.Text = "Manage"
        '
        'btnMechanic
        '
        Me.btnMechanic.Location = New System.Drawing.Point(396, 264)
        Me.btnMechanic.Name = "btnMechanic"
        Me.btnMechanic.Size = New System.Drawing.Size(85, 22)
        Me.btnMechanic.StyleController = Me.LayoutControl1
        ToolTipTitleItem3.Text = "Select Assigned To"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Select an assignment from the database"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnMechanic.SuperTip = SuperToolTip3
        Me.btnMechanic.TabIndex = 41
        Me.btnMechanic.Text = "Lookup"
        '
        'btnAccount
        '
        Me.btnAccount.Location = New System.Drawing.Point(396, 238)
        Me.btnAccount.Name = "btnAccount"
        Me.btnAccount.Size = New System.Drawing.Size(85, 22)
        Me.btnAccount.StyleController = Me.LayoutControl1
        ToolTipTitleItem64.Text = "Select Account"
        ToolTipItem64.LeftIndent = 6
        ToolTipItem64.Text = "Select an account from a list"
        SuperToolTip64.Items.Add(ToolTipTitleItem64)
        SuperToolTip64.Items.Add(ToolTipItem64)
        Me.btnAccount.SuperTip = SuperToolTip64
        Me.btnAccount.TabIndex = 40
        Me.btnAccount.Text = "Manage"
        '
        'btnClassification
        '
        Me.btnClassification.Location = New System.Drawing.Point(396, 212)
        Me.btnClassification.Name = "btnClassification"
        Me.btnClassification.Size = New System.Drawing.Size(85, 22)
        Me.btnClassification.StyleController = Me.LayoutControl1
        ToolTipTitleItem65.Text = "Select Classification"
        ToolTipItem65.LeftIndent = 6
        ToolTipItem65.Text = "Select a classification from a list"
        SuperToolTip65.Items.Add(ToolTipTitleItem65)
        SuperToolTip65.Items.Add(ToolTipItem65)
        Me.btnClassification.SuperTip = SuperToolTip65
        Me.btnClassification.TabIndex = 39
        Me.btnClassification.Text = "Manage"
        '
        'btnBuilding
        '
        Me.btnBuilding.Location = New System.Drawing.Point(879, 238)
        Me.btnBuilding.Name = "btnBuilding"
        Me.btnBuilding.Size = New System.Drawing.Size(110, 22)
        Me.btnBuilding.StyleController = Me.LayoutControl1
        ToolTipTitleItem66.Text = "Select Buiding"
        ToolTipItem66.LeftIndent = 6
        ToolTipItem66.Text = "Select a building from a list"
        SuperToolTip66.Items.Add(ToolTipTitleItem66)
        SuperToolTip66.Items.Add(ToolTipItem66)
        Me.btnBuilding.SuperTip = SuperToolTip66
        Me.btnBuilding.TabIndex = 43
        Me.btnBuilding.Text = "Manage"
        '
        'btnSafetyInstructions
        '
        Me.btnSafetyInstructions.Location = New System.Drawing.Point(880, 91)
        Me.btnSafetyInstructions.Name = "btnSafetyInstructions"
        Me.btnSafetyInstructions.Size = New System.Drawing.Size(109, 22)
        Me.btnSafetyInstructions.StyleController = Me.LayoutControl1
        ToolTipTitleItem67.Text = "Select Safety Instructions"
        ToolTipItem67.LeftIndent = 6
        ToolTipItem67.Text = "Select default safety instructions for the selected asset"
        SuperToolTip67.Items.Add(ToolTipTitleItem67)
        SuperToolTip67.Items.Add(ToolTipItem67)
        Me.btnSafetyInstructions.SuperTip = SuperToolTip67
        Me.btnSafetyInstructions.TabIndex = 37
        Me.btnSafetyInstructions.Text = "Lookup"
        '
        'btnSpecial
        '
        Me.btnSpecial.Location = New System.Drawing.Point(880, 143)
        Me.btnSpecial.Name = "btnSpecial"
        Me.btnSpecial.Size = New System.Drawing.Size(109, 22)
        Me.btnSpecial.StyleController = Me.LayoutControl1
        ToolTipTitleItem68.Text = "Select Special"
        ToolTipItem68.LeftIndent = 6
        ToolTipItem68.Text = "Select a special field from a list"
        SuperToolTip68.Items.Add(ToolTipTitleItem68)
        SuperToolTip68.Items.Add(ToolTipItem68)
        Me.btnSpecial.SuperTip = SuperToolTip68
        Me.btnSpecial.TabIndex = 36
        Me.btnSpecial.Text = "Manage"
        '
        'btnVendor
        '
        Me.btnVendor.Location = New System.Drawing.Point(880, 117)
        Me.btnVendor.Name = "btnVendor"
        Me.btnVendor.Size = New System.Drawing.Size(109, 22)
        Me.btnVendor.StyleController = Me.LayoutControl1
        ToolTipTitleItem69.Text = "Select Vendor"
        ToolTipItem69.LeftIndent = 6
        ToolTipItem69.Text = "Select a vendor from the database"
        SuperToolTip69.Items.Add(ToolTipTitleItem69)
        SuperToolTip69.Items.Add(ToolTipItem69)
        Me.btnVendor.SuperTip = SuperToolTip69
        Me.btnVendor.TabIndex = 35
        Me.btnVendor.Text = "Lookup"
        '
        'ckUseMeters
        '
        Me.ckUseMeters.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "UseMeter", True))
        Me.ckUseMeters.Location = New System.Drawing.Point(729, 43)
        Me.ckUseMeters.MenuManager = Me.RibbonControl1
        Me.ckUseMeters.Name = "ckUseMeters"
        Me.ckUseMeters.Properties.Caption = "Use Meters"
        Me.ckUseMeters.Size = New System.Drawing.Size(260, 15)
        Me.ckUseMeters.StyleController = Me.LayoutControl1
        Me.ckUseMeters.TabIndex = 34
        '
        'txtAssetNo
        '
        Me.txtAssetNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "AssetNo", True))
        Me.txtAssetNo.Location = New System.Drawing.Point(356, 117)
        Me.txtAssetNo.MenuManager = Me.RibbonControl1
        Me.txtAssetNo.Name = "txtAssetNo"
        Me.txtAssetNo.Size = New System.Drawing.Size(125, 20)
        Me.txtAssetNo.StyleController = Me.LayoutControl1
        Me.txtAssetNo.TabIndex = 33
        '
        'ckInService
        '
        Me.ckInService.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsAssets, "InService", True))
        Me.ckInService.Location = New System.Drawing.Point(261, 141)
        Me.ckInService.MenuManager = Me.RibbonControl1
        Me.ckInService.Name = "ckInService"
        Me.ckInService.Properties.Caption = "In-Service"
        Me.ckInService.Size = New System.Drawing.Size(112, 15)
        Me.ckInService.StyleController = Me.LayoutControl1
        Me.ckInService.TabIndex = 32
        '
        'btnManufacturer
        '
        Me.btnManufacturer.Location = New System.Drawing.Point(398, 91)
        Me.btnManufacturer.Name = "btnManufacturer"
        Me.btnManufacturer.Size = New System.Drawing.Size(83, 22)
        Me.btnManufacturer.StyleController = Me.LayoutControl1
        ToolTipTitleItem70.Text = "Select Manufacturer"
        ToolTipItem70.LeftIndent = 6
        ToolTipItem70.Text = "Select a manufacturer from a list"
        SuperToolTip70.Items.Add(ToolTipTitleItem70)
        SuperToolTip70.Items.Add(ToolTipItem70)
        Me.btnManufacturer.SuperTip = SuperToolTip70
        Me.btnManufacturer.TabIndex = 31
        Me.btnManufacturer.Text = "Manage"
        '
        'btnCheckReference
        '
        Me.btnCheckReference.Location = New System.Drawing.Point(401, 43)
        Me.btnCheckReference.Name = "btnCheckReference"
        Me.btnCheckReference.Size = New System.Drawing.Size(80, 22)
        Me.btnCheckReference.StyleController = Me.LayoutControl1
    End Sub

End Class
