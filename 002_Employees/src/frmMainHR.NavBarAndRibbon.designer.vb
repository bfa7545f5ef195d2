Partial Class frmMainHR
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentNavBarAndRibbon()
        Dim SuperToolTip51 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem51 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem51 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainHR))
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip15 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem15 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem15 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip14 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem14 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem14 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip16 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem16 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem16 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip9 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem9 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem9 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem21 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem21 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem11 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem20 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem20 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem10 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem10 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip18 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem18 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem19 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem19 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip12 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem12 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem12 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip13 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem13 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip17 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem17 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem17 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.ckShowGrouping.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckFilterRow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabHR.SuspendLayout()
        Me.SuspendLayout()
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.paneShortcuts})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'paneShortcuts
        '
        Me.paneShortcuts.Controls.Add(Me.DockPanel1_Container)
        Me.paneShortcuts.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.paneShortcuts.FloatSize = New System.Drawing.Size(284, 262)
        Me.paneShortcuts.ID = New System.Guid("929eeebe-bb5e-4d7d-9412-8d509ac424ac")
        Me.paneShortcuts.Location = New System.Drawing.Point(0, 145)
        Me.paneShortcuts.Name = "paneShortcuts"
        Me.paneShortcuts.OriginalSize = New System.Drawing.Size(233, 200)
        Me.paneShortcuts.Size = New System.Drawing.Size(233, 535)
        Me.paneShortcuts.Text = "Shortcuts"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.NavBar1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 25)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(225, 506)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'NavBar1
        '
        Me.NavBar1.ActiveGroup = Me.NavBarGroup1
        Me.NavBar1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBar1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroup1})
        Me.NavBar1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.nbEmloyeeLookup, Me.nbPreviewEmployee, Me.rbPrviewPhone, Me.nbDefaultSort})
        Me.NavBar1.LargeImages = Me.largeImages
        Me.NavBar1.Location = New System.Drawing.Point(0, 0)
        Me.NavBar1.Name = "NavBar1"
        Me.NavBar1.OptionsNavPane.ExpandedWidth = 225
        Me.NavBar1.Size = New System.Drawing.Size(225, 506)
        Me.NavBar1.SmallImages = Me.mediumImages
        Me.NavBar1.TabIndex = 1
        Me.NavBar1.Text = "NavBarControl1"
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Employees"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbEmloyeeLookup), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbPreviewEmployee), New DevExpress.XtraNavBar.NavBarItemLink(Me.rbPrviewPhone), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbDefaultSort)})
        Me.NavBarGroup1.LargeImageIndex = 29
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'nbEmloyeeLookup
        '
        Me.nbEmloyeeLookup.Caption = "Employees Lookup"
        Me.nbEmloyeeLookup.Name = "nbEmloyeeLookup"
        Me.nbEmloyeeLookup.SmallImageIndex = 1
        '
        'nbPreviewEmployee
        '
        Me.nbPreviewEmployee.Caption = "Preview Current Record"
        Me.nbPreviewEmployee.Name = "nbPreviewEmployee"
        Me.nbPreviewEmployee.SmallImageIndex = 0
        '
        'rbPrviewPhone
        '
        Me.rbPrviewPhone.Caption = "Print Phone List"
        Me.rbPrviewPhone.Name = "rbPrviewPhone"
        Me.rbPrviewPhone.SmallImageIndex = 4
        '
        'nbDefaultSort
        '
        Me.nbDefaultSort.Caption = "Default Filter"
        Me.nbDefaultSort.Name = "nbDefaultSort"
        Me.nbDefaultSort.SmallImageIndex = 2
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "Properties32h.png")
        Me.largeImages.Images.SetKeyName(1, "Preview_32x32h.png")
        Me.largeImages.Images.SetKeyName(2, "windows7_general_printer_32h.png")
        Me.largeImages.Images.SetKeyName(3, "Calendar_32h.png")
        Me.largeImages.Images.SetKeyName(4, "Notes32h.png")
        Me.largeImages.Images.SetKeyName(5, "Employees_Lookup_32h.png")
        Me.largeImages.Images.SetKeyName(6, "Documents_HR_32h.png")
        Me.largeImages.Images.SetKeyName(7, "Documents_Single_32h.png")
        Me.largeImages.Images.SetKeyName(8, "Employees_Active_32h.png")
        Me.largeImages.Images.SetKeyName(9, "Employees_Stopped1_32h.png")
        Me.largeImages.Images.SetKeyName(10, "Filter 32h.png")
        Me.largeImages.Images.SetKeyName(11, "Maintenance_List_32h.png")
        Me.largeImages.Images.SetKeyName(12, "PrintDialog_32x32h.png")
        Me.largeImages.Images.SetKeyName(13, "Print_32x32h.png")
        Me.largeImages.Images.SetKeyName(14, "Comprehensive32h.png")
        Me.largeImages.Images.SetKeyName(15, "Training_Report32h.png")
        Me.largeImages.Images.SetKeyName(16, "Calendar_General_32h.png")
        Me.largeImages.Images.SetKeyName(17, "Calendar_Medical_32h.png")
        Me.largeImages.Images.SetKeyName(18, "Calendar_Renewal_32h.png")
        Me.largeImages.Images.SetKeyName(19, "Calendar_Vacation_32h.png")
        Me.largeImages.Images.SetKeyName(20, "Telephone directory2_32h.png")
        Me.largeImages.Images.SetKeyName(21, "Address_Report_32h.png")
        Me.largeImages.Images.SetKeyName(22, "Calendar_Training_32h.png")
        Me.largeImages.Images.SetKeyName(23, "Scheduler32h.png")
        Me.largeImages.Images.SetKeyName(24, "Employee_Add_32h.png")
        Me.largeImages.Images.SetKeyName(25, "Employee_Save_32h.png")
        Me.largeImages.Images.SetKeyName(26, "Special_Selectedh.png")
        Me.largeImages.Images.SetKeyName(27, "Special_Fields_Props_32h.png")
        Me.largeImages.Images.SetKeyName(28, "Special_List_32h.png")
        Me.largeImages.Images.SetKeyName(29, "Client group 32h.png")
        Me.largeImages.Images.SetKeyName(30, "Close 32h.png")
        Me.largeImages.Images.SetKeyName(31, "Find_32h.png")
        Me.largeImages.Images.SetKeyName(32, "table_options32h.png")
        Me.largeImages.Images.SetKeyName(33, "table_print32h.png")
        Me.largeImages.Images.SetKeyName(34, "table_save32h.png")
        Me.largeImages.Images.SetKeyName(35, "table-undo32h.png")
        '
        'mediumImages
        '
        Me.mediumImages.ImageStream = CType(resources.GetObject("mediumImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.mediumImages.TransparentColor = System.Drawing.Color.Transparent
        Me.mediumImages.Images.SetKeyName(0, "PrintPreview24h.png")
        Me.mediumImages.Images.SetKeyName(1, "view24h.png")
        Me.mediumImages.Images.SetKeyName(2, "Filter24h.png")
        Me.mediumImages.Images.SetKeyName(3, "impressions_accounting_calendar_month_24.png")
        Me.mediumImages.Images.SetKeyName(4, "Report_receiver24h.png")
        '
        'lblEmgPhone
        '
        Me.lblEmgPhone.Control = Me.txtEmgPhone
        Me.lblEmgPhone.CustomizationFormText = "Telephone No"
        Me.lblEmgPhone.Location = New System.Drawing.Point(710, 0)
        Me.lblEmgPhone.Name = "lblEmgPhone"
        Me.lblEmgPhone.Size = New System.Drawing.Size(261, 26)
        Me.lblEmgPhone.Text = "Telephone No"
        Me.lblEmgPhone.TextSize = New System.Drawing.Size(95, 13)
        '
        'txtEmgPhone
        '
        Me.txtEmgPhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "EmgPhone", True))
        Me.txtEmgPhone.Location = New System.Drawing.Point(832, 201)
        Me.txtEmgPhone.MenuManager = Me.RibbonControl1
        Me.txtEmgPhone.Name = "txtEmgPhone"
        Me.txtEmgPhone.Properties.MaxLength = 15
        Me.txtEmgPhone.Size = New System.Drawing.Size(159, 20)
        Me.txtEmgPhone.StyleController = Me.tabProfile
        ToolTipTitleItem51.Text = "Telephone No"
        ToolTipItem51.LeftIndent = 6
        ToolTipItem51.Text = "Emergency contact's phone number"
        SuperToolTip51.Items.Add(ToolTipTitleItem51)
        SuperToolTip51.Items.Add(ToolTipItem51)
        Me.txtEmgPhone.SuperTip = SuperToolTip51
        Me.txtEmgPhone.TabIndex = 18
        '
        'bsEmployees
        '
        Me.bsEmployees.DataMember = "Employees"
        Me.bsEmployees.DataSource = Me.MCMainDataSet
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
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.lblRecordxOFx, Me.rbDBMoveFirst, Me.rbDBMovePrevious, Me.rbDBMoveNext, Me.rbDBMoveLast, Me.rbDBAddNew, Me.rbDBDelete, Me.rbDBPostChanges, Me.rbDBCancelChanges, Me.lblCurrentRecord, Me.rbModuleSettings, Me.rbHRLookup, Me.rbHRCalendar, Me.rbGeneralDocs, Me.rbCurrentDocs, Me.rbNotes, Me.rbDefaultFilter, Me.rbFilterActive, Me.rbFilterInactive, Me.rbFilterMaintenance, Me.rmPrintOptions, Me.rbPrint, Me.rbPrintQuick, Me.rbPrintPreview, Me.rbComprehensive, Me.rbRptTraining, Me.rbRptPhoneList, Me.rbRptAddress, Me.rbRptGeneral, Me.rbRptRenewals, Me.rbRptVacations, Me.rbRptLeaves, Me.rbRptTrainCalendar, Me.rbRptCalendarAll, Me.rbAddNew, Me.rbSaveChanges, Me.rbUserFields, Me.rbSpecialCurrent, Me.rbSpecialLists, Me.rbExit, Me.rbFind, Me.rmGridOptions, Me.rbGridPrint, Me.rbGridSave, Me.rbGridReset, Me.rmHelp, Me.rbHelp, Me.rbBrowseHelp, Me.mnuAbout, Me.rbRefresh})
        Me.RibbonControl1.LargeImages = Me.largeImages
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 51
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.PageHeaderItemLinks.Add(Me.rmHelp)
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.pageHome, Me.pageFilters, Me.pageReports})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControl1.Size = New System.Drawing.Size(1254, 145)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveFirst)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMovePrevious)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveNext)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveLast)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBAddNew, True)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBDelete)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBPostChanges, True)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBCancelChanges)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbRefresh, True)
        '
        'ApplicationMenu1
        '
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmPrintOptions)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rbUserFields, True)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmGridOptions, True)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rbExit, True)
        Me.ApplicationMenu1.Name = "ApplicationMenu1"
        Me.ApplicationMenu1.Ribbon = Me.RibbonControl1
        '
        'rmPrintOptions
        '
        Me.rmPrintOptions.Caption = "Print Options"
        Me.rmPrintOptions.Description = "Provides Various Print Options"
        Me.rmPrintOptions.Id = 21
        Me.rmPrintOptions.LargeImageIndex = 2
        Me.rmPrintOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintQuick), New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintPreview)})
        Me.rmPrintOptions.Name = "rmPrintOptions"
        '
        'rbPrint
        '
        Me.rbPrint.Caption = "Print"
        Me.rbPrint.Description = "Allows you to select a printer and other options prior to printing"
        Me.rbPrint.Id = 22
        Me.rbPrint.LargeImageIndex = 12
        Me.rbPrint.Name = "rbPrint"
        '
        'rbPrintQuick
        '
        Me.rbPrintQuick.Caption = "Quick Prints"
        Me.rbPrintQuick.Description = "Sends the document directly to the default printed"
        Me.rbPrintQuick.Id = 23
        Me.rbPrintQuick.LargeImageIndex = 13
        Me.rbPrintQuick.Name = "rbPrintQuick"
        '
        'rbPrintPreview
        '
        Me.rbPrintPreview.Caption = "Print Preview"
        Me.rbPrintPreview.Description = "Allows the prview of the document prior to printing"
        Me.rbPrintPreview.Id = 24
        Me.rbPrintPreview.LargeImageIndex = 1
        Me.rbPrintPreview.Name = "rbPrintPreview"
        '
        'rbUserFields
        '
        Me.rbUserFields.Caption = "Manage Special Fields"
        Me.rbUserFields.Description = "Manage User Defined Fields"
        Me.rbUserFields.Id = 37
        Me.rbUserFields.LargeImageIndex = 27
        Me.rbUserFields.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbSpecialCurrent), New DevExpress.XtraBars.LinkPersistInfo(Me.rbSpecialLists)})
        Me.rbUserFields.Name = "rbUserFields"
        '
        'rbSpecialCurrent
        '
        Me.rbSpecialCurrent.Caption = "Manage Selected Fields "
        Me.rbSpecialCurrent.Description = "Manage the Selected Special Fields Titles"
        Me.rbSpecialCurrent.Id = 38
        Me.rbSpecialCurrent.LargeImageIndex = 26
        Me.rbSpecialCurrent.Name = "rbSpecialCurrent"
        '
        'rbSpecialLists
        '
        Me.rbSpecialLists.Caption = "Manage Special Lists"
        Me.rbSpecialLists.Description = "Manage Special User Fields Lists"
        Me.rbSpecialLists.Id = 39
        Me.rbSpecialLists.LargeImageIndex = 28
        Me.rbSpecialLists.Name = "rbSpecialLists"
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
        Me.rbGridPrint.Description = "Provides a print preview of the lookup grid"
        Me.rbGridPrint.Id = 43
        Me.rbGridPrint.LargeImageIndex = 33
        Me.rbGridPrint.Name = "rbGridPrint"
        '
        'rbGridSave
        '
        Me.rbGridSave.Caption = "Save Grid Layout"
        Me.rbGridSave.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbGridSave.Description = "Saves the current grid layout to be reopened on next load"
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
        'rbExit
        '
        Me.rbExit.Caption = "Exit Module"
        Me.rbExit.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbExit.Description = "Exits the Employees Module"
        Me.rbExit.Id = 40
        Me.rbExit.ImageIndex = 8
        Me.rbExit.LargeImageIndex = 30
        Me.rbExit.Name = "rbExit"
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
        Me.smallImages.Images.SetKeyName(9, "Add 16h.png")
        Me.smallImages.Images.SetKeyName(10, "Save 16h.png")
        Me.smallImages.Images.SetKeyName(11, "_Help_16h.png")
        Me.smallImages.Images.SetKeyName(12, "_Help16h.png")
        Me.smallImages.Images.SetKeyName(13, "about16_h.png")
        Me.smallImages.Images.SetKeyName(14, "refresh16h.png")
        '
        'lblRecordxOFx
        '
        Me.lblRecordxOFx.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lblRecordxOFx.Caption = "No Current Record"
        Me.lblRecordxOFx.Id = 1
        Me.lblRecordxOFx.Name = "lblRecordxOFx"
        Me.lblRecordxOFx.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'rbDBMoveFirst
        '
        Me.rbDBMoveFirst.Caption = "Move First"
        Me.rbDBMoveFirst.Id = 2
        Me.rbDBMoveFirst.ImageIndex = 2
        Me.rbDBMoveFirst.Name = "rbDBMoveFirst"
        '
        'rbDBMovePrevious
        '
        Me.rbDBMovePrevious.Caption = "Move Previous"
        Me.rbDBMovePrevious.Id = 3
        Me.rbDBMovePrevious.ImageIndex = 7
        Me.rbDBMovePrevious.Name = "rbDBMovePrevious"
        '
        'rbDBMoveNext
        '
        Me.rbDBMoveNext.Caption = "Move Next"
        Me.rbDBMoveNext.Id = 4
        Me.rbDBMoveNext.ImageIndex = 5
        Me.rbDBMoveNext.Name = "rbDBMoveNext"
        '
        'rbDBMoveLast
        '
        Me.rbDBMoveLast.Caption = "Move Last"
        Me.rbDBMoveLast.Id = 5
        Me.rbDBMoveLast.ImageIndex = 4
        Me.rbDBMoveLast.Name = "rbDBMoveLast"
        '
        'rbDBAddNew
        '
        Me.rbDBAddNew.Caption = "Add New"
        Me.rbDBAddNew.Id = 6
        Me.rbDBAddNew.ImageIndex = 3
        Me.rbDBAddNew.Name = "rbDBAddNew"
        '
        'rbDBDelete
        '
        Me.rbDBDelete.Caption = "Delete Record"
        Me.rbDBDelete.Id = 7
        Me.rbDBDelete.ImageIndex = 1
        Me.rbDBDelete.Name = "rbDBDelete"
        '
        'rbDBPostChanges
        '
        Me.rbDBPostChanges.Caption = "Post Changes"
        Me.rbDBPostChanges.Id = 8
        Me.rbDBPostChanges.ImageIndex = 6
        Me.rbDBPostChanges.Name = "rbDBPostChanges"
        '
        'rbDBCancelChanges
        '
        Me.rbDBCancelChanges.Caption = "Cancel Changes"
        Me.rbDBCancelChanges.Id = 9
        Me.rbDBCancelChanges.ImageIndex = 0
        Me.rbDBCancelChanges.Name = "rbDBCancelChanges"
        '
        'lblCurrentRecord
        '
        Me.lblCurrentRecord.Caption = "No Current Record"
        Me.lblCurrentRecord.Id = 10
        Me.lblCurrentRecord.Name = "lblCurrentRecord"
        Me.lblCurrentRecord.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'rbModuleSettings
        '
        Me.rbModuleSettings.Caption = "Module Settings"
        Me.rbModuleSettings.Description = "Allows to define user fields"
        Me.rbModuleSettings.Id = 11
        Me.rbModuleSettings.LargeImageIndex = 0
        Me.rbModuleSettings.Name = "rbModuleSettings"
        '
        'rbHRLookup
        '
        Me.rbHRLookup.Caption = "Lookup"
        Me.rbHRLookup.Id = 12
        Me.rbHRLookup.LargeImageIndex = 5
        Me.rbHRLookup.Name = "rbHRLookup"
        ToolTipTitleItem2.Text = "Lookup"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Opens a lookup and employee selection dialog"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.rbHRLookup.SuperTip = SuperToolTip2
        '
        'rbHRCalendar
        '
        Me.rbHRCalendar.Caption = "Activities Calendar"
        Me.rbHRCalendar.Id = 13
        Me.rbHRCalendar.LargeImageIndex = 3
        Me.rbHRCalendar.Name = "rbHRCalendar"
        ToolTipTitleItem1.Text = "Activities Calendar"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "View and edit training, vacations, and other activities"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.rbHRCalendar.SuperTip = SuperToolTip1
        '
        'rbGeneralDocs
        '
        Me.rbGeneralDocs.Caption = "General HR Documents"
        Me.rbGeneralDocs.Id = 14
        Me.rbGeneralDocs.LargeImageIndex = 6
        Me.rbGeneralDocs.Name = "rbGeneralDocs"
        ToolTipTitleItem15.Text = "General HR Documents"
        ToolTipItem15.LeftIndent = 6
        ToolTipItem15.Text = "View and edit general documents relating to HR"
        SuperToolTip15.Items.Add(ToolTipTitleItem15)
        SuperToolTip15.Items.Add(ToolTipItem15)
        Me.rbGeneralDocs.SuperTip = SuperToolTip15
        '
        'rbCurrentDocs
        '
        Me.rbCurrentDocs.Caption = "Individual Documents"
        Me.rbCurrentDocs.Id = 15
        Me.rbCurrentDocs.LargeImageIndex = 7
        Me.rbCurrentDocs.Name = "rbCurrentDocs"
        ToolTipTitleItem5.Text = "Individual Documents"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "View and edit general document relationing to the selected associate"
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.rbCurrentDocs.SuperTip = SuperToolTip5
        '
        'rbNotes
        '
        Me.rbNotes.Caption = "Individual Notes"
        Me.rbNotes.Id = 16
        Me.rbNotes.LargeImageIndex = 4
        Me.rbNotes.Name = "rbNotes"
        ToolTipTitleItem14.Text = "Individual Notes"
        ToolTipItem14.LeftIndent = 6
        ToolTipItem14.Text = "Notes and comments related to the selected employee"
        SuperToolTip14.Items.Add(ToolTipTitleItem14)
        SuperToolTip14.Items.Add(ToolTipItem14)
        Me.rbNotes.SuperTip = SuperToolTip14
        '
        'rbDefaultFilter
        '
        Me.rbDefaultFilter.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.rbDefaultFilter.Caption = "Default Filter (All)"
        Me.rbDefaultFilter.Id = 17
        Me.rbDefaultFilter.LargeImageIndex = 10
        Me.rbDefaultFilter.Name = "rbDefaultFilter"
        ToolTipTitleItem4.Text = "Default Filter"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Filters the database to view all"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.rbDefaultFilter.SuperTip = SuperToolTip4
        '
        'rbFilterActive
        '
        Me.rbFilterActive.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.rbFilterActive.Caption = "Active Employees"
        Me.rbFilterActive.Id = 18
        Me.rbFilterActive.LargeImageIndex = 8
        Me.rbFilterActive.Name = "rbFilterActive"
        ToolTipTitleItem3.Text = "Active Employees"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Filters the database by all associates marked as active."
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.rbFilterActive.SuperTip = SuperToolTip3
        '
        'rbFilterInactive
        '
        Me.rbFilterInactive.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.rbFilterInactive.Caption = "Inactive Employees"
        Me.rbFilterInactive.Id = 19
        Me.rbFilterInactive.LargeImageIndex = 9
        Me.rbFilterInactive.Name = "rbFilterInactive"
        ToolTipTitleItem16.Text = "Inactive Employees"
        ToolTipItem16.LeftIndent = 6
        ToolTipItem16.Text = "Filters the database by all associates marked as inactive"
        SuperToolTip16.Items.Add(ToolTipTitleItem16)
        SuperToolTip16.Items.Add(ToolTipItem16)
        Me.rbFilterInactive.SuperTip = SuperToolTip16
        '
        'rbFilterMaintenance
        '
        Me.rbFilterMaintenance.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.Check
        Me.rbFilterMaintenance.Caption = "Maintenance Lists"
        Me.rbFilterMaintenance.Id = 20
        Me.rbFilterMaintenance.LargeImageIndex = 11
        Me.rbFilterMaintenance.Name = "rbFilterMaintenance"
        ToolTipTitleItem6.Text = "Maintenance Lists"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Filters the database by all associates marked as 'Include in maintenance lists'."
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.rbFilterMaintenance.SuperTip = SuperToolTip6
        '
        'rbComprehensive
        '
        Me.rbComprehensive.Caption = "Comprehensive Employee"
        Me.rbComprehensive.Id = 25
        Me.rbComprehensive.LargeImageIndex = 14
        Me.rbComprehensive.Name = "rbComprehensive"
        ToolTipTitleItem9.Text = "Comprehenshive Employee"
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "Reports  by selected elements of a selected employee"
        SuperToolTip9.Items.Add(ToolTipTitleItem9)
        SuperToolTip9.Items.Add(ToolTipItem9)
        Me.rbComprehensive.SuperTip = SuperToolTip9
        '
        'rbRptTraining
        '
        Me.rbRptTraining.Caption = "Training Report"
        Me.rbRptTraining.Id = 26
        Me.rbRptTraining.LargeImageIndex = 15
        Me.rbRptTraining.Name = "rbRptTraining"
        ToolTipTitleItem8.Text = "Training Report"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Reports on training for a given date range"
        SuperToolTip8.Items.Add(ToolTipTitleItem8)
        SuperToolTip8.Items.Add(ToolTipItem8)
        Me.rbRptTraining.SuperTip = SuperToolTip8
        '
        'rbRptPhoneList
        '
        Me.rbRptPhoneList.Caption = "Telephone List"
        Me.rbRptPhoneList.Id = 27
        Me.rbRptPhoneList.LargeImageIndex = 20
        Me.rbRptPhoneList.Name = "rbRptPhoneList"
        ToolTipTitleItem21.Text = "Telphones List"
        ToolTipItem21.LeftIndent = 6
        ToolTipItem21.Text = "Prints a telphone list report"
        SuperToolTip21.Items.Add(ToolTipTitleItem21)
        SuperToolTip21.Items.Add(ToolTipItem21)
        Me.rbRptPhoneList.SuperTip = SuperToolTip21
        '
        'rbRptAddress
        '
        Me.rbRptAddress.Caption = "Address List"
        Me.rbRptAddress.Id = 28
        Me.rbRptAddress.LargeImageIndex = 21
        Me.rbRptAddress.Name = "rbRptAddress"
        ToolTipTitleItem11.Text = "Address List"
        ToolTipItem11.LeftIndent = 6
        ToolTipItem11.Text = "Prints an address list report"
        SuperToolTip11.Items.Add(ToolTipTitleItem11)
        SuperToolTip11.Items.Add(ToolTipItem11)
        Me.rbRptAddress.SuperTip = SuperToolTip11
        '
        'rbRptGeneral
        '
        Me.rbRptGeneral.Caption = Act_Gen
        Me.rbRptGeneral.Id = 29
        Me.rbRptGeneral.LargeImageIndex = 16
        Me.rbRptGeneral.Name = "rbRptGeneral"
        ToolTipTitleItem20.Text = "General Report"
        ToolTipItem20.LeftIndent = 6
        ToolTipItem20.Text = "General activities report (date range)"
        SuperToolTip20.Items.Add(ToolTipTitleItem20)
        SuperToolTip20.Items.Add(ToolTipItem20)
        Me.rbRptGeneral.SuperTip = SuperToolTip20
        '
        'rbRptRenewals
        '
        Me.rbRptRenewals.Caption = "Renewals"
        Me.rbRptRenewals.Id = 30
        Me.rbRptRenewals.LargeImageIndex = 18
        Me.rbRptRenewals.Name = "rbRptRenewals"
        ToolTipTitleItem7.Text = "Renewals Report"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Calendar renewals report (date range)"
        SuperToolTip7.Items.Add(ToolTipTitleItem7)
        SuperToolTip7.Items.Add(ToolTipItem7)
        Me.rbRptRenewals.SuperTip = SuperToolTip7
        '
        'rbRptVacations
        '
        Me.rbRptVacations.Caption = "Vacations"
        Me.rbRptVacations.Id = 31
        Me.rbRptVacations.LargeImageIndex = 19
        Me.rbRptVacations.Name = "rbRptVacations"
        ToolTipTitleItem10.Text = "Vacations Report"
        ToolTipItem10.LeftIndent = 6
        ToolTipItem10.Text = "Calendar vacations report (date range)"
        SuperToolTip10.Items.Add(ToolTipTitleItem10)
        SuperToolTip10.Items.Add(ToolTipItem10)
        Me.rbRptVacations.SuperTip = SuperToolTip10
        '
        'rbRptLeaves
        '
        Me.rbRptLeaves.Caption = "Leaves"
        Me.rbRptLeaves.Id = 32
        Me.rbRptLeaves.LargeImageIndex = 17
        Me.rbRptLeaves.Name = "rbRptLeaves"
        ToolTipTitleItem18.Text = "Leaves Report"
        ToolTipItem18.LeftIndent = 6
        ToolTipItem18.Text = "Calendar leaves report (date range)"
        SuperToolTip18.Items.Add(ToolTipTitleItem18)
        SuperToolTip18.Items.Add(ToolTipItem18)
        Me.rbRptLeaves.SuperTip = SuperToolTip18
        '
        'rbRptTrainCalendar
        '
        Me.rbRptTrainCalendar.Caption = Act_Train
        Me.rbRptTrainCalendar.Id = 33
        Me.rbRptTrainCalendar.LargeImageIndex = 22
        Me.rbRptTrainCalendar.Name = "rbRptTrainCalendar"
        ToolTipTitleItem19.Text = "Training Report"
        ToolTipItem19.LeftIndent = 6
        ToolTipItem19.Text = "Calendar training report (date range)"
        SuperToolTip19.Items.Add(ToolTipTitleItem19)
        SuperToolTip19.Items.Add(ToolTipItem19)
        Me.rbRptTrainCalendar.SuperTip = SuperToolTip19
        '
        'rbRptCalendarAll
        '
        Me.rbRptCalendarAll.Caption = "All Items"
        Me.rbRptCalendarAll.Id = 34
        Me.rbRptCalendarAll.LargeImageIndex = 3
        Me.rbRptCalendarAll.Name = "rbRptCalendarAll"
        ToolTipTitleItem12.Text = "All Items Report"
        ToolTipItem12.LeftIndent = 6
        ToolTipItem12.Text = "All activities are reported (date range)"
        SuperToolTip12.Items.Add(ToolTipTitleItem12)
        SuperToolTip12.Items.Add(ToolTipItem12)
        Me.rbRptCalendarAll.SuperTip = SuperToolTip12
        '
        'rbAddNew
        '
        Me.rbAddNew.Caption = "Add New"
        Me.rbAddNew.Id = 35
        Me.rbAddNew.ImageIndex = 9
        Me.rbAddNew.LargeImageIndex = 24
        Me.rbAddNew.Name = "rbAddNew"
        ToolTipTitleItem13.Text = "Add New"
        ToolTipItem13.LeftIndent = 6
        ToolTipItem13.Text = "Creates a new employee record" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        SuperToolTip13.Items.Add(ToolTipTitleItem13)
        SuperToolTip13.Items.Add(ToolTipItem13)
        Me.rbAddNew.SuperTip = SuperToolTip13
        '
        'rbSaveChanges
        '
        Me.rbSaveChanges.Caption = "Save Changes"
        Me.rbSaveChanges.Id = 36
        Me.rbSaveChanges.ImageIndex = 10
        Me.rbSaveChanges.LargeImageIndex = 25
        Me.rbSaveChanges.Name = "rbSaveChanges"
        ToolTipTitleItem17.Text = "Save Changes"
        ToolTipItem17.LeftIndent = 6
        ToolTipItem17.Text = "Post recent changes back to the main database"
        SuperToolTip17.Items.Add(ToolTipTitleItem17)
        SuperToolTip17.Items.Add(ToolTipItem17)
        Me.rbSaveChanges.SuperTip = SuperToolTip17
        '
        'rbFind
        '
        Me.rbFind.Caption = "Search"
        Me.rbFind.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbFind.Id = 41
        Me.rbFind.LargeImageIndex = 31
        Me.rbFind.Name = "rbFind"
        '
        'rmHelp
        '
        Me.rmHelp.Caption = "Help"
        Me.rmHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmHelp.Id = 46
        Me.rmHelp.ImageIndex = 11
        Me.rmHelp.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbHelp), New DevExpress.XtraBars.LinkPersistInfo(Me.rbBrowseHelp), New DevExpress.XtraBars.LinkPersistInfo(Me.mnuAbout)})
        Me.rmHelp.Name = "rmHelp"
        '
        'rbHelp
        '
        Me.rbHelp.Caption = "Module Help"
        Me.rbHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbHelp.Id = 47
        Me.rbHelp.ImageIndex = 11
        Me.rbHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.rbHelp.Name = "rbHelp"
        '
        'rbBrowseHelp
        '
        Me.rbBrowseHelp.Caption = "Browse Help"
        Me.rbBrowseHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbBrowseHelp.Id = 48
        Me.rbBrowseHelp.ImageIndex = 12
        Me.rbBrowseHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut(CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys))
        Me.rbBrowseHelp.Name = "rbBrowseHelp"
        '
        'mnuAbout
        '
        Me.mnuAbout.Caption = "About"
        Me.mnuAbout.Id = 49
        Me.mnuAbout.ImageIndex = 13
        Me.mnuAbout.Name = "mnuAbout"
        '
        'rbRefresh
        '
        Me.rbRefresh.Caption = "Refresh Data"
        Me.rbRefresh.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbRefresh.Id = 50
        Me.rbRefresh.ImageIndex = 14
        Me.rbRefresh.Name = "rbRefresh"
        '
        'pageHome
        '
        Me.pageHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgRecords, Me.rgEmployees, Me.rgDocuments, Me.rgFind, Me.rgExit})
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
        'rgEmployees
        '
        Me.rgEmployees.ItemLinks.Add(Me.rbHRLookup)
        Me.rgEmployees.ItemLinks.Add(Me.rbHRCalendar)
        Me.rgEmployees.Name = "rgEmployees"
        Me.rgEmployees.ShowCaptionButton = False
        Me.rgEmployees.Text = "Employees"
        '
        'rgDocuments
        '
        Me.rgDocuments.ItemLinks.Add(Me.rbGeneralDocs)
        Me.rgDocuments.ItemLinks.Add(Me.rbCurrentDocs)
        Me.rgDocuments.ItemLinks.Add(Me.rbNotes)
        Me.rgDocuments.Name = "rgDocuments"
        Me.rgDocuments.ShowCaptionButton = False
        Me.rgDocuments.Text = "Documents"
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
        'pageFilters
        '
        Me.pageFilters.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgFilters})
        Me.pageFilters.Name = "pageFilters"
        Me.pageFilters.Text = "Filters"
        '
        'rgFilters
        '
        Me.rgFilters.ItemLinks.Add(Me.rbDefaultFilter)
        Me.rgFilters.ItemLinks.Add(Me.rbFilterActive)
        Me.rgFilters.ItemLinks.Add(Me.rbFilterInactive)
        Me.rgFilters.ItemLinks.Add(Me.rbFilterMaintenance)
        Me.rgFilters.Name = "rgFilters"
        Me.rgFilters.ShowCaptionButton = False
        Me.rgFilters.Text = "Filters"
        '
        'pageReports
        '
        Me.pageReports.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgRptSelected, Me.rgRptTraining, Me.rgRptGeneral, Me.rgRptCalendar})
        Me.pageReports.Name = "pageReports"
        Me.pageReports.Text = "Reports"
        '
        'rgRptSelected
        '
        Me.rgRptSelected.ItemLinks.Add(Me.rbComprehensive)
        Me.rgRptSelected.Name = "rgRptSelected"
        Me.rgRptSelected.ShowCaptionButton = False
        Me.rgRptSelected.Text = "Selected"
        '
        'rgRptTraining
        '
        Me.rgRptTraining.ItemLinks.Add(Me.rbRptTraining)
        Me.rgRptTraining.Name = "rgRptTraining"
        Me.rgRptTraining.ShowCaptionButton = False
        Me.rgRptTraining.Text = Act_Train
        '
        'rgRptGeneral
        '
        Me.rgRptGeneral.ItemLinks.Add(Me.rbRptPhoneList)
        Me.rgRptGeneral.ItemLinks.Add(Me.rbRptAddress)
        Me.rgRptGeneral.Name = "rgRptGeneral"
        Me.rgRptGeneral.ShowCaptionButton = False
        Me.rgRptGeneral.Text = "General Reports"
        '
        'rgRptCalendar
        '
        Me.rgRptCalendar.ItemLinks.Add(Me.rbRptTrainCalendar)
        Me.rgRptCalendar.ItemLinks.Add(Me.rbRptGeneral)
        Me.rgRptCalendar.ItemLinks.Add(Me.rbRptRenewals)
        Me.rgRptCalendar.ItemLinks.Add(Me.rbRptVacations)
        Me.rgRptCalendar.ItemLinks.Add(Me.rbRptLeaves)
        Me.rgRptCalendar.ItemLinks.Add(Me.rbRptCalendarAll)
        Me.rgRptCalendar.Name = "rgRptCalendar"
        Me.rgRptCalendar.ShowCaptionButton = False
        Me.rgRptCalendar.Text = "Calendar-Activities Reports"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblRecordxOFx)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblCurrentRecord)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 680)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1254, 32)
        '
        'tabProfile
        '
        Me.tabProfile.Controls.Add(Me.dataSpecial)
        Me.tabProfile.Controls.Add(Me.gridSpecial)
        Me.tabProfile.Controls.Add(Me.btnEditTraining)
        Me.tabProfile.Controls.Add(Me.dataTraining)
        Me.tabProfile.Controls.Add(Me.btnEditSchedule)
        Me.tabProfile.Controls.Add(Me.dataActivities)
        Me.tabProfile.Controls.Add(Me.btnSecurityLevel)
        Me.tabProfile.Controls.Add(Me.btnSercuityClearance)
        Me.tabProfile.Controls.Add(Me.btnEmgRelation)
        Me.tabProfile.Controls.Add(Me.gridActivities)
        Me.tabProfile.Controls.Add(Me.gridTraining)
        Me.tabProfile.Controls.Add(Me.ckIsMechanic)
        Me.tabProfile.Controls.Add(Me.ckCitizenship)
        Me.tabProfile.Controls.Add(Me.dateGranted)
        Me.tabProfile.Controls.Add(Me.ckRehire)
        Me.tabProfile.Controls.Add(Me.txtReasonLeaving)
        Me.tabProfile.Controls.Add(Me.ckResume)
        Me.tabProfile.Controls.Add(Me.dateTermination)
        Me.tabProfile.Controls.Add(Me.txtEmgPhone)
        Me.tabProfile.Controls.Add(Me.ckInactive)
        Me.tabProfile.Controls.Add(Me.txtEmgContact)
        Me.tabProfile.Controls.Add(Me.txtPayroll3)
        Me.tabProfile.Controls.Add(Me.txtPayroll2)
        Me.tabProfile.Controls.Add(Me.txtPayroll1)
        Me.tabProfile.Controls.Add(Me.CalcEdit1)
        Me.tabProfile.Controls.Add(Me.calcExemptions)
        Me.tabProfile.Controls.Add(Me.ComboBoxEdit1)

    End Sub
End Class
