Partial Class frmMainTools
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentRibbonPagesAndEditors()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainTools))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        '
        'rbMassInspect
        '
        Me.rbMassInspect.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbMassInspect.Id = 4
        Me.rbMassInspect.LargeImageIndex = 34
        Me.rbMassInspect.Name = "rbMassInspect"
        '
        'rbRefresh
        '
        Me.rbRefresh.Caption = "Refresh"
        Me.rbRefresh.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbRefresh.Id = 5
        Me.rbRefresh.LargeImageIndex = 35
        Me.rbRefresh.Name = "rbRefresh"
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "check_In_Out32x32h.png")
        Me.largeImages.Images.SetKeyName(1, "Notes32h.png")
        Me.largeImages.Images.SetKeyName(2, "Overdue Tool_32h.png")
        Me.largeImages.Images.SetKeyName(3, "SAW_Plus32h.png")
        Me.largeImages.Images.SetKeyName(4, "power-drill_out_32x32h.png")
        Me.largeImages.Images.SetKeyName(5, "eye_add_32.png")
        Me.largeImages.Images.SetKeyName(6, "delete2_32h.png")
        Me.largeImages.Images.SetKeyName(7, "History_Edit_32h.png")
        Me.largeImages.Images.SetKeyName(8, "Delete_Dates_32x32h.png")
        Me.largeImages.Images.SetKeyName(9, "Close 32h.png")
        Me.largeImages.Images.SetKeyName(10, "Print32h.png")
        Me.largeImages.Images.SetKeyName(11, "Preview_32x32h.png")
        Me.largeImages.Images.SetKeyName(12, "Print_32x32h.png")
        Me.largeImages.Images.SetKeyName(13, "PrintDialog_32x32h.png")
        Me.largeImages.Images.SetKeyName(14, "CheckedOurRpt32.png")
        Me.largeImages.Images.SetKeyName(15, "inspection_calendar_32h.png")
        Me.largeImages.Images.SetKeyName(16, "SAW_PlusRep32h.png")
        Me.largeImages.Images.SetKeyName(17, "Toolbox_32.png")
        Me.largeImages.Images.SetKeyName(18, "ToolboxReport32.png")
        Me.largeImages.Images.SetKeyName(19, "ToolOverdueRpt32.png")
        Me.largeImages.Images.SetKeyName(20, "eye_print_32h.png")
        Me.largeImages.Images.SetKeyName(21, "History_Print_32h.png")
        Me.largeImages.Images.SetKeyName(22, "Tool_Add_32h.png")
        Me.largeImages.Images.SetKeyName(23, "Tool_Save_32h.png")
        Me.largeImages.Images.SetKeyName(24, "eye_edit_32h.png")
        Me.largeImages.Images.SetKeyName(25, "Find32.png")
        Me.largeImages.Images.SetKeyName(26, "Special_Fields_Props_32h.png")
        Me.largeImages.Images.SetKeyName(27, "Special_Selectedh.png")
        Me.largeImages.Images.SetKeyName(28, "Special_List_32h.png")
        Me.largeImages.Images.SetKeyName(29, "Barcode32h.png")
        Me.largeImages.Images.SetKeyName(30, "table_options32h.png")
        Me.largeImages.Images.SetKeyName(31, "table_print32h.png")
        Me.largeImages.Images.SetKeyName(32, "table_save32h.png")
        Me.largeImages.Images.SetKeyName(33, "table-undo32h.png")
        Me.largeImages.Images.SetKeyName(34, "eye_check32h.png")
        Me.largeImages.Images.SetKeyName(35, "Refresh 32h.png")
        '
        'pageHome
        '
        Me.pageHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgRecords, Me.rgCurrent, Me.rgPrintOptions, Me.rgFilters, Me.rgData, Me.rgFind, Me.rgExit})
        Me.pageHome.Name = "pageHome"
        Me.pageHome.Text = "Tools Database"
        '
        'rgRecords
        '
        Me.rgRecords.ItemLinks.Add(Me.rbAddNew)
        Me.rgRecords.ItemLinks.Add(Me.rbSaveChanges)
        Me.rgRecords.Name = "rgRecords"
        Me.rgRecords.ShowCaptionButton = False
        Me.rgRecords.Text = "Records"
        '
        'rgCurrent
        '
        Me.rgCurrent.ItemLinks.Add(Me.rbCheckOut)
        Me.rgCurrent.ItemLinks.Add(Me.rbToolNotes)
        Me.rgCurrent.Name = "rgCurrent"
        Me.rgCurrent.ShowCaptionButton = False
        Me.rgCurrent.Text = "Current"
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
        'rgFilters
        '
        Me.rgFilters.ItemLinks.Add(Me.rbFilterCheckedOut)
        Me.rgFilters.ItemLinks.Add(Me.rvFilterPastDue)
        Me.rgFilters.ItemLinks.Add(Me.rbFilterAll)
        Me.rgFilters.Name = "rgFilters"
        Me.rgFilters.ShowCaptionButton = False
        Me.rgFilters.Text = "Filters"
        '
        'rgData
        '
        Me.rgData.ItemLinks.Add(Me.rbRefresh)
        Me.rgData.Name = "rgData"
        Me.rgData.ShowCaptionButton = False
        Me.rgData.Text = "Data"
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
        Me.rgExit.ItemLinks.Add(Me.rbExitModule)
        Me.rgExit.Name = "rgExit"
        Me.rgExit.ShowCaptionButton = False
        Me.rgExit.Text = "Exit"
        '
        'pageHistory
        '
        Me.pageHistory.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgHistoryEdit, Me.rgHistoryRemove, Me.rgPrintHistory})
        Me.pageHistory.Name = "pageHistory"
        Me.pageHistory.Text = "Check-Out History"
        '
        'rgHistoryEdit
        '
        Me.rgHistoryEdit.ItemLinks.Add(Me.rbHistoryEdit)
        Me.rgHistoryEdit.Name = "rgHistoryEdit"
        Me.rgHistoryEdit.ShowCaptionButton = False
        Me.rgHistoryEdit.Text = "Edit"
        '
        'rgHistoryRemove
        '
        Me.rgHistoryRemove.ItemLinks.Add(Me.rbHistoryDelete)
        Me.rgHistoryRemove.ItemLinks.Add(Me.rbHistoryDeleteRange)
        Me.rgHistoryRemove.Name = "rgHistoryRemove"
        Me.rgHistoryRemove.ShowCaptionButton = False
        Me.rgHistoryRemove.Text = "Remove"
        '
        'rgPrintHistory
        '
        Me.rgPrintHistory.ItemLinks.Add(Me.rbPrintHistory)
        Me.rgPrintHistory.Name = "rgPrintHistory"
        Me.rgPrintHistory.ShowCaptionButton = False
        Me.rgPrintHistory.Text = "Print"
        '
        'pageInspections
        '
        Me.pageInspections.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgInspectRecords, Me.rgInspectRemove, Me.rgPrintInspectLog})
        Me.pageInspections.Name = "pageInspections"
        Me.pageInspections.Text = "Tool Inspections"
        '
        'rgInspectRecords
        '
        Me.rgInspectRecords.ItemLinks.Add(Me.rbInspectAdd)
        Me.rgInspectRecords.ItemLinks.Add(Me.rbInspectEdit)
        Me.rgInspectRecords.ItemLinks.Add(Me.rbMassInspect)
        Me.rgInspectRecords.Name = "rgInspectRecords"
        Me.rgInspectRecords.ShowCaptionButton = False
        Me.rgInspectRecords.Text = "Inspections"
        '
        'rgInspectRemove
        '
        Me.rgInspectRemove.ItemLinks.Add(Me.rbInspectDelete)
        Me.rgInspectRemove.ItemLinks.Add(Me.rbInspectDeleteRange)
        Me.rgInspectRemove.Name = "rgInspectRemove"
        Me.rgInspectRemove.ShowCaptionButton = False
        Me.rgInspectRemove.Text = "Remove"
        '
        'rgPrintInspectLog
        '
        Me.rgPrintInspectLog.ItemLinks.Add(Me.rbPrintInspectLog)
        Me.rgPrintInspectLog.Name = "rgPrintInspectLog"
        Me.rgPrintInspectLog.ShowCaptionButton = False
        Me.rgPrintInspectLog.Text = "Print"
        '
        'pageReports
        '
        Me.pageReports.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgRptCheckedOut, Me.rgRptGeneral, Me.rgInspections, Me.rgBarcodes})
        Me.pageReports.Name = "pageReports"
        Me.pageReports.Text = "Reports"
        '
        'rgRptCheckedOut
        '
        Me.rgRptCheckedOut.ItemLinks.Add(Me.rbRptCheckedOut)
        Me.rgRptCheckedOut.ItemLinks.Add(Me.rbRptOverDue)
        Me.rgRptCheckedOut.Name = "rgRptCheckedOut"
        Me.rgRptCheckedOut.ShowCaptionButton = False
        Me.rgRptCheckedOut.Text = "Checked Out"
        '
        'rgRptGeneral
        '
        Me.rgRptGeneral.ItemLinks.Add(Me.rbRptAllAvailable)
        Me.rgRptGeneral.ItemLinks.Add(Me.rbRptAllTools)
        Me.rgRptGeneral.Name = "rgRptGeneral"
        Me.rgRptGeneral.ShowCaptionButton = False
        Me.rgRptGeneral.Text = "General Lists"
        '
        'rgInspections
        '
        Me.rgInspections.ItemLinks.Add(Me.rbRptFutureInspections)
        Me.rgInspections.Name = "rgInspections"
        Me.rgInspections.ShowCaptionButton = False
        Me.rgInspections.Text = "Inspections"
        '
        'rgBarcodes
        '
        Me.rgBarcodes.ItemLinks.Add(Me.rbPrintBarcode)
        Me.rgBarcodes.Name = "rgBarcodes"
        Me.rgBarcodes.ShowCaptionButton = False
        Me.rgBarcodes.Text = "Print"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblRecordxOFx)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblCurrentRecord)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 643)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1251, 32)
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.btnSaveBarcode)
        Me.LayoutControl1.Controls.Add(Me.btnInsertReference)
        Me.LayoutControl1.Controls.Add(Me.btnBarcodeDesigner)
        Me.LayoutControl1.Controls.Add(Me.txtBarcodeText)
        Me.LayoutControl1.Controls.Add(Me.picBarCode)
        Me.LayoutControl1.Controls.Add(Me.ckSelected)
        Me.LayoutControl1.Controls.Add(Me.txtUser8)
        Me.LayoutControl1.Controls.Add(Me.txtUser7)
        Me.LayoutControl1.Controls.Add(Me.txtUser6)
        Me.LayoutControl1.Controls.Add(Me.txtUser5)
        Me.LayoutControl1.Controls.Add(Me.dataSpecial)
        Me.LayoutControl1.Controls.Add(Me.gridSpecial)
        Me.LayoutControl1.Controls.Add(Me.btnAutoReference)
        Me.LayoutControl1.Controls.Add(Me.btnCheckReference)
        Me.LayoutControl1.Controls.Add(Me.btnModel)
        Me.LayoutControl1.Controls.Add(Me.btnManufacturer)
        Me.LayoutControl1.Controls.Add(Me.btnBuilding)
        Me.LayoutControl1.Controls.Add(Me.btnStorage)
        Me.LayoutControl1.Controls.Add(Me.btnClassification)
        Me.LayoutControl1.Controls.Add(Me.btnLocation)
        Me.LayoutControl1.Controls.Add(Me.dateInspection)
        Me.LayoutControl1.Controls.Add(Me.btnCheckout)
        Me.LayoutControl1.Controls.Add(Me.ckAvailable)
        Me.LayoutControl1.Controls.Add(Me.txtCheckoutReference)
        Me.LayoutControl1.Controls.Add(Me.txtCheckoutName)
        Me.LayoutControl1.Controls.Add(Me.calcPurchasePrice)
        Me.LayoutControl1.Controls.Add(Me.txtAssetNumber)
        Me.LayoutControl1.Controls.Add(Me.txtSerialNumber)
        Me.LayoutControl1.Controls.Add(Me.picTool)
        Me.LayoutControl1.Controls.Add(Me.txtDescription)
        Me.LayoutControl1.Controls.Add(Me.txtReference)
        Me.LayoutControl1.Controls.Add(Me.txtDateReturned)
        Me.LayoutControl1.Controls.Add(Me.txtDateCheckedOut)
        Me.LayoutControl1.Controls.Add(Me.txtDueDate)
        Me.LayoutControl1.Controls.Add(Me.cboClassification)
        Me.LayoutControl1.Controls.Add(Me.cboLocation)
        Me.LayoutControl1.Controls.Add(Me.cboStorageLocation)
        Me.LayoutControl1.Controls.Add(Me.cboBuilding)
        Me.LayoutControl1.Controls.Add(Me.cboManufacturer)
        Me.LayoutControl1.Controls.Add(Me.cboModelNo)
        Me.LayoutControl1.Controls.Add(Me.txtUser1)
        Me.LayoutControl1.Controls.Add(Me.txtUser2)
        Me.LayoutControl1.Controls.Add(Me.txtUser3)
        Me.LayoutControl1.Controls.Add(Me.txtUser4)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1005, 470)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btnSaveBarcode
        '
        Me.btnSaveBarcode.Location = New System.Drawing.Point(876, 367)
        Me.btnSaveBarcode.Name = "btnSaveBarcode"
        Me.btnSaveBarcode.Size = New System.Drawing.Size(105, 22)
        Me.btnSaveBarcode.StyleController = Me.LayoutControl1
        Me.btnSaveBarcode.TabIndex = 51
        Me.btnSaveBarcode.Text = "Export"
        '
        'btnInsertReference
        '
        Me.btnInsertReference.Location = New System.Drawing.Point(660, 393)
        Me.btnInsertReference.Name = "btnInsertReference"
        Me.btnInsertReference.Size = New System.Drawing.Size(105, 22)
        Me.btnInsertReference.StyleController = Me.LayoutControl1
        Me.btnInsertReference.TabIndex = 50
        Me.btnInsertReference.Text = "Retreive Reference"
        '
        'btnBarcodeDesigner
        '
        Me.btnBarcodeDesigner.Location = New System.Drawing.Point(660, 367)
        Me.btnBarcodeDesigner.Name = "btnBarcodeDesigner"
        Me.btnBarcodeDesigner.Size = New System.Drawing.Size(105, 22)
        Me.btnBarcodeDesigner.StyleController = Me.LayoutControl1
        Me.btnBarcodeDesigner.TabIndex = 49
        Me.btnBarcodeDesigner.Text = "Barcode Designer"
        '
        'txtBarcodeText
        '
        Me.txtBarcodeText.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTools, "BarcodeText", True))
        Me.txtBarcodeText.Location = New System.Drawing.Point(751, 343)
        Me.txtBarcodeText.MenuManager = Me.RibbonControl1
        Me.txtBarcodeText.Name = "txtBarcodeText"
        Me.txtBarcodeText.Size = New System.Drawing.Size(125, 20)
        Me.txtBarcodeText.StyleController = Me.LayoutControl1
        Me.txtBarcodeText.TabIndex = 48
        '
        'picBarCode
        '
        Me.picBarCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picBarCode.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.bsTools, "Barcode", True))
        Me.picBarCode.Location = New System.Drawing.Point(84, 343)
        Me.picBarCode.Name = "picBarCode"
        Me.picBarCode.Size = New System.Drawing.Size(551, 103)
        Me.picBarCode.TabIndex = 47
        Me.picBarCode.TabStop = False
        '
        'ckSelected
        '
        Me.ckSelected.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsTools, "Selected", True))
        Me.ckSelected.Location = New System.Drawing.Point(469, 273)
        Me.ckSelected.MenuManager = Me.RibbonControl1
        Me.ckSelected.Name = "ckSelected"
        Me.ckSelected.Properties.Caption = "Selected"
        Me.ckSelected.Size = New System.Drawing.Size(77, 15)
        Me.ckSelected.StyleController = Me.LayoutControl1
        Me.ckSelected.TabIndex = 46
        '
        'txtUser8
        '
        Me.txtUser8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field8", True))
        Me.txtUser8.Location = New System.Drawing.Point(730, 415)
        Me.txtUser8.MenuManager = Me.RibbonControl1
        Me.txtUser8.Name = "txtUser8"
        Me.txtUser8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser8.Size = New System.Drawing.Size(251, 20)
        Me.txtUser8.StyleController = Me.LayoutControl1
        Me.txtUser8.TabIndex = 45
        '
        'bsSpecial
        '
        Me.bsSpecial.DataMember = "Special"
        Me.bsSpecial.DataSource = Me.MCMainDataSet
        '
        'txtUser7
        '
        Me.txtUser7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field7", True))
        Me.txtUser7.Location = New System.Drawing.Point(730, 391)
        Me.txtUser7.MenuManager = Me.RibbonControl1
        Me.txtUser7.Name = "txtUser7"
        Me.txtUser7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser7.Size = New System.Drawing.Size(251, 20)
        Me.txtUser7.StyleController = Me.LayoutControl1
        Me.txtUser7.TabIndex = 44
        '
        'txtUser6
        '
        Me.txtUser6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field6", True))
        Me.txtUser6.Location = New System.Drawing.Point(730, 367)
        Me.txtUser6.MenuManager = Me.RibbonControl1
        Me.txtUser6.Name = "txtUser6"
        Me.txtUser6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser6.Size = New System.Drawing.Size(251, 20)
        Me.txtUser6.StyleController = Me.LayoutControl1
        Me.txtUser6.TabIndex = 43
        '
        'txtUser5
        '
        Me.txtUser5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field5", True))
        Me.txtUser5.Location = New System.Drawing.Point(730, 343)
        Me.txtUser5.MenuManager = Me.RibbonControl1
        Me.txtUser5.Name = "txtUser5"
        Me.txtUser5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser5.Size = New System.Drawing.Size(251, 20)
        Me.txtUser5.StyleController = Me.LayoutControl1
        Me.txtUser5.TabIndex = 42
        '
        'dataSpecial
        '
        Me.dataSpecial.DataSource = Me.bsSpecial
        Me.dataSpecial.Location = New System.Drawing.Point(24, 427)
        Me.dataSpecial.Name = "dataSpecial"
        Me.dataSpecial.Size = New System.Drawing.Size(226, 19)
        Me.dataSpecial.StyleController = Me.LayoutControl1
        Me.dataSpecial.TabIndex = 41
        Me.dataSpecial.Text = "DataNavigator1"
        '
        'gridSpecial
        '
        Me.gridSpecial.DataSource = Me.bsSpecial
        Me.gridSpecial.Location = New System.Drawing.Point(24, 343)
        Me.gridSpecial.MainView = Me.GridView4
        Me.gridSpecial.MenuManager = Me.RibbonControl1
        Me.gridSpecial.MinimumSize = New System.Drawing.Size(225, 0)
        Me.gridSpecial.Name = "gridSpecial"
        Me.gridSpecial.Size = New System.Drawing.Size(226, 80)
        Me.gridSpecial.TabIndex = 40
        Me.gridSpecial.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID1, Me.colParentUID, Me.colModuleNo, Me.colType, Me.colGroupName, Me.colTitle1, Me.colTitle2, Me.colTitle3, Me.colTitle4, Me.colTitle5, Me.colTitle6, Me.colTitle7, Me.colTitle8, Me.colTitle9, Me.colTitle10, Me.colField1, Me.colField2, Me.colField3, Me.colField4, Me.colField5, Me.colField6, Me.colField7, Me.colField8, Me.colField9, Me.colField10})
        Me.GridView4.GridControl = Me.gridSpecial
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsCustomization.AllowGroup = False
        Me.GridView4.OptionsView.ShowGroupPanel = False
        '
        'colUniqueID1
        '
        Me.colUniqueID1.FieldName = "UniqueID"
        Me.colUniqueID1.Name = "colUniqueID1"
        Me.colUniqueID1.OptionsColumn.AllowEdit = False
        '
        'colParentUID
        '
        Me.colParentUID.FieldName = "ParentID"
        Me.colParentUID.Name = "colParentUID"
        Me.colParentUID.OptionsColumn.AllowEdit = False
        '
        'colModuleNo
        '
        Me.colModuleNo.FieldName = "ModuleNo"
        Me.colModuleNo.Name = "colModuleNo"
        Me.colModuleNo.OptionsColumn.AllowEdit = False
        '
        'colType
        '
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        Me.colType.OptionsColumn.AllowEdit = False
        '
        'colGroupName
        '
        Me.colGroupName.FieldName = "GroupName"
        Me.colGroupName.Name = "colGroupName"
        Me.colGroupName.OptionsColumn.AllowEdit = False
        Me.colGroupName.Visible = True
        Me.colGroupName.VisibleIndex = 0
        '
        'colTitle1
        '
        Me.colTitle1.FieldName = "Title1"
        Me.colTitle1.Name = "colTitle1"
        Me.colTitle1.OptionsColumn.AllowEdit = False
        '
        'colTitle2
        '
        Me.colTitle2.FieldName = "Title2"
        Me.colTitle2.Name = "colTitle2"
        Me.colTitle2.OptionsColumn.AllowEdit = False
        '
        'colTitle3
        '
        Me.colTitle3.FieldName = "Title3"
        Me.colTitle3.Name = "colTitle3"
        Me.colTitle3.OptionsColumn.AllowEdit = False
        '
        'colTitle4
        '
        Me.colTitle4.FieldName = "Title4"
        Me.colTitle4.Name = "colTitle4"
        Me.colTitle4.OptionsColumn.AllowEdit = False
        '
        'colTitle5
        '
        Me.colTitle5.FieldName = "Title5"
        Me.colTitle5.Name = "colTitle5"
        Me.colTitle5.OptionsColumn.AllowEdit = False
        '
        'colTitle6
        '
        Me.colTitle6.FieldName = "Title6"
        Me.colTitle6.Name = "colTitle6"
        Me.colTitle6.OptionsColumn.AllowEdit = False
        '
        'colTitle7
        '
        Me.colTitle7.FieldName = "Title7"
        Me.colTitle7.Name = "colTitle7"
        Me.colTitle7.OptionsColumn.AllowEdit = False
        '
        'colTitle8
        '
        Me.colTitle8.FieldName = "Title8"
        Me.colTitle8.Name = "colTitle8"
        Me.colTitle8.OptionsColumn.AllowEdit = False
        '
        'colTitle9
        '
        Me.colTitle9.FieldName = "Title9"
        Me.colTitle9.Name = "colTitle9"
        Me.colTitle9.OptionsColumn.AllowEdit = False
        '
        'colTitle10
        '
        Me.colTitle10.FieldName = "Title10"
        Me.colTitle10.Name = "colTitle10"
        Me.colTitle10.OptionsColumn.AllowEdit = False
        '
        'colField1
        '
        Me.colField1.FieldName = "Field1"
        Me.colField1.Name = "colField1"
        Me.colField1.OptionsColumn.AllowEdit = False
        '
        'colField2
        '
        Me.colField2.FieldName = "Field2"
        Me.colField2.Name = "colField2"
        Me.colField2.OptionsColumn.AllowEdit = False
        '
        'colField3
        '
        Me.colField3.FieldName = "Field3"
        Me.colField3.Name = "colField3"
        Me.colField3.OptionsColumn.AllowEdit = False
        '
        'colField4
        '
        Me.colField4.FieldName = "Field4"
        Me.colField4.Name = "colField4"
        Me.colField4.OptionsColumn.AllowEdit = False
        '
        'colField5
        '
        Me.colField5.FieldName = "Field5"
        Me.colField5.Name = "colField5"
        Me.colField5.OptionsColumn.AllowEdit = False
        '
        'colField6
        '
        Me.colField6.FieldName = "Field6"
        Me.colField6.Name = "colField6"
        Me.colField6.OptionsColumn.AllowEdit = False
        '
        'colField7
        '
        Me.colField7.FieldName = "Field7"
        Me.colField7.Name = "colField7"
        Me.colField7.OptionsColumn.AllowEdit = False
        '
        'colField8
        '
        Me.colField8.FieldName = "Field8"
        Me.colField8.Name = "colField8"
        Me.colField8.OptionsColumn.AllowEdit = False
        '
        'colField9
        '
        Me.colField9.FieldName = "Field9"
        Me.colField9.Name = "colField9"
        Me.colField9.OptionsColumn.AllowEdit = False
        '
        'colField10
        '
        Me.colField10.FieldName = "Field10"
        Me.colField10.Name = "colField10"
        Me.colField10.OptionsColumn.AllowEdit = False
        '
        'btnAutoReference
        '
        Me.btnAutoReference.Location = New System.Drawing.Point(464, 43)
        Me.btnAutoReference.Name = "btnAutoReference"
        Me.btnAutoReference.Size = New System.Drawing.Size(151, 22)
        Me.btnAutoReference.StyleController = Me.LayoutControl1
        Me.btnAutoReference.TabIndex = 35
        Me.btnAutoReference.Text = "Auto"
        '
        'btnCheckReference
        '
        Me.btnCheckReference.Location = New System.Drawing.Point(309, 43)
        Me.btnCheckReference.Name = "btnCheckReference"
        Me.btnCheckReference.Size = New System.Drawing.Size(151, 22)
        Me.btnCheckReference.StyleController = Me.LayoutControl1
        Me.btnCheckReference.TabIndex = 34
        Me.btnCheckReference.Text = "Check"
        '
        'btnModel
        '
        Me.btnModel.Location = New System.Drawing.Point(469, 247)
        Me.btnModel.Name = "btnModel"
        Me.btnModel.Size = New System.Drawing.Size(146, 22)
        Me.btnModel.StyleController = Me.LayoutControl1
        Me.btnModel.TabIndex = 33
        Me.btnModel.Text = "Manage"
        '
        'btnManufacturer
        '
        Me.btnManufacturer.Location = New System.Drawing.Point(468, 221)
        Me.btnManufacturer.Name = "btnManufacturer"
        Me.btnManufacturer.Size = New System.Drawing.Size(147, 22)
        Me.btnManufacturer.StyleController = Me.LayoutControl1
        Me.btnManufacturer.TabIndex = 32
        Me.btnManufacturer.Text = "Manage"
        '
        'btnBuilding
        '
        Me.btnBuilding.Location = New System.Drawing.Point(467, 171)
        Me.btnBuilding.Name = "btnBuilding"
        Me.btnBuilding.Size = New System.Drawing.Size(148, 22)
        Me.btnBuilding.StyleController = Me.LayoutControl1
        Me.btnBuilding.TabIndex = 31
        Me.btnBuilding.Text = "Manage"
        '
        'btnStorage
        '
        Me.btnStorage.Location = New System.Drawing.Point(467, 145)
        Me.btnStorage.Name = "btnStorage"
        Me.btnStorage.Size = New System.Drawing.Size(148, 22)
        Me.btnStorage.StyleController = Me.LayoutControl1
        Me.btnStorage.TabIndex = 30
        Me.btnStorage.Text = "Manage"
        '
        'btnClassification
        '
        Me.btnClassification.Location = New System.Drawing.Point(467, 119)
        Me.btnClassification.Name = "btnClassification"
        Me.btnClassification.Size = New System.Drawing.Size(148, 22)
        Me.btnClassification.StyleController = Me.LayoutControl1
        Me.btnClassification.TabIndex = 29
        Me.btnClassification.Text = "Manage"
        '
        'btnLocation
        '
        Me.btnLocation.Location = New System.Drawing.Point(467, 93)
        Me.btnLocation.Name = "btnLocation"
        Me.btnLocation.Size = New System.Drawing.Size(148, 22)
        Me.btnLocation.StyleController = Me.LayoutControl1
        Me.btnLocation.TabIndex = 28
        Me.btnLocation.Text = "Manage"
        '
        'dateInspection
        '
        Me.dateInspection.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsTools, "NextInspect", True))
        Me.dateInspection.EditValue = Nothing
        Me.dateInspection.Location = New System.Drawing.Point(342, 273)
        Me.dateInspection.MenuManager = Me.RibbonControl1
        Me.dateInspection.Name = "dateInspection"
        Me.dateInspection.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.dateInspection.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateInspection.Size = New System.Drawing.Size(123, 20)
        Me.dateInspection.StyleController = Me.LayoutControl1
        Me.dateInspection.TabIndex = 23
        '
        'btnCheckout
        '
        Me.btnCheckout.ImageIndex = 0
        Me.btnCheckout.ImageList = Me.largeImages
        Me.btnCheckout.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnCheckout.Location = New System.Drawing.Point(871, 343)
        Me.btnCheckout.Name = "btnCheckout"
        Me.btnCheckout.Size = New System.Drawing.Size(110, 55)
        Me.btnCheckout.StyleController = Me.LayoutControl1
        Me.btnCheckout.TabIndex = 21
        Me.btnCheckout.Text = "Check In-Out"
        '
        'ckAvailable
        '
        Me.ckAvailable.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsTools, "IsAvailable", True))
        Me.ckAvailable.Location = New System.Drawing.Point(465, 391)
        Me.ckAvailable.MenuManager = Me.RibbonControl1
        Me.ckAvailable.Name = "ckAvailable"
        Me.ckAvailable.Properties.Caption = "Tool is Available"
        Me.ckAvailable.Properties.ReadOnly = True
        Me.ckAvailable.Size = New System.Drawing.Size(255, 15)
        Me.ckAvailable.StyleController = Me.LayoutControl1
        Me.ckAvailable.TabIndex = 20
        '
        'txtCheckoutReference
        '
        Me.txtCheckoutReference.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTools, "EmployRef", True))
        Me.txtCheckoutReference.Location = New System.Drawing.Point(115, 367)
        Me.txtCheckoutReference.MenuManager = Me.RibbonControl1
        Me.txtCheckoutReference.Name = "txtCheckoutReference"
        Me.txtCheckoutReference.Properties.ReadOnly = True
        Me.txtCheckoutReference.Size = New System.Drawing.Size(280, 20)
        Me.txtCheckoutReference.StyleController = Me.LayoutControl1
        Me.txtCheckoutReference.TabIndex = 16
        '
        'txtCheckoutName
        '
        Me.txtCheckoutName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTools, "EmployName", True))
        Me.txtCheckoutName.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsTools, "EmployID", True))
        Me.txtCheckoutName.Location = New System.Drawing.Point(115, 343)
        Me.txtCheckoutName.MenuManager = Me.RibbonControl1
        Me.txtCheckoutName.Name = "txtCheckoutName"
        Me.txtCheckoutName.Properties.ReadOnly = True
        Me.txtCheckoutName.Size = New System.Drawing.Size(280, 20)
        Me.txtCheckoutName.StyleController = Me.LayoutControl1
        Me.txtCheckoutName.TabIndex = 15
        '
        'calcPurchasePrice
        '
        Me.calcPurchasePrice.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsTools, "Cost", True))
        Me.calcPurchasePrice.Location = New System.Drawing.Point(115, 273)
        Me.calcPurchasePrice.MenuManager = Me.RibbonControl1
        Me.calcPurchasePrice.Name = "calcPurchasePrice"
        Me.calcPurchasePrice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.calcPurchasePrice.Size = New System.Drawing.Size(132, 20)
        Me.calcPurchasePrice.StyleController = Me.LayoutControl1
        Me.calcPurchasePrice.TabIndex = 14
        '
        'txtAssetNumber
        '
        Me.txtAssetNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTools, "Asset", True))
        Me.txtAssetNumber.Location = New System.Drawing.Point(407, 197)
        Me.txtAssetNumber.MenuManager = Me.RibbonControl1
        Me.txtAssetNumber.Name = "txtAssetNumber"
        Me.txtAssetNumber.Size = New System.Drawing.Size(208, 20)
        Me.txtAssetNumber.StyleController = Me.LayoutControl1
        Me.txtAssetNumber.TabIndex = 11
        '
        'picTool
        '
        Me.picTool.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.bsTools, "Picture", True))
        Me.picTool.Location = New System.Drawing.Point(643, 43)
        Me.picTool.MenuManager = Me.RibbonControl1
        Me.picTool.Name = "picTool"
        Me.picTool.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Zoom
        Me.picTool.Size = New System.Drawing.Size(338, 250)
        Me.picTool.StyleController = Me.LayoutControl1
        Me.picTool.TabIndex = 9
        '
        'txtDescription
        '
        Me.txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTools, "Description", True))
        Me.txtDescription.Location = New System.Drawing.Point(115, 69)
        Me.txtDescription.MenuManager = Me.RibbonControl1
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(349, 20)
        Me.txtDescription.StyleController = Me.LayoutControl1
        Me.txtDescription.TabIndex = 5
        '
        'txtReference
        '
        Me.txtReference.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTools, "Reference", True))
        Me.txtReference.Location = New System.Drawing.Point(115, 43)
        Me.txtReference.MenuManager = Me.RibbonControl1
        Me.txtReference.Name = "txtReference"
        Me.txtReference.Size = New System.Drawing.Size(190, 20)
        Me.txtReference.StyleController = Me.LayoutControl1
        Me.txtReference.TabIndex = 4
        '
        'txtDateReturned
        '
        Me.txtDateReturned.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsTools, "DateIn", True))
        Me.txtDateReturned.EditValue = Nothing
        Me.txtDateReturned.Location = New System.Drawing.Point(556, 367)
        Me.txtDateReturned.MenuManager = Me.RibbonControl1
        Me.txtDateReturned.Name = "txtDateReturned"
        Me.txtDateReturned.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.TopLeft, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.txtDateReturned.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtDateReturned.Properties.ReadOnly = True
        Me.txtDateReturned.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.txtDateReturned.Size = New System.Drawing.Size(164, 20)
        Me.txtDateReturned.StyleController = Me.LayoutControl1
        Me.txtDateReturned.TabIndex = 19
        '
        'txtDateCheckedOut
        '
        Me.txtDateCheckedOut.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsTools, "DateOut", True))
        Me.txtDateCheckedOut.EditValue = Nothing
        Me.txtDateCheckedOut.Location = New System.Drawing.Point(115, 391)
        Me.txtDateCheckedOut.MenuManager = Me.RibbonControl1
        Me.txtDateCheckedOut.Name = "txtDateCheckedOut"
        Me.txtDateCheckedOut.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.TopLeft, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.txtDateCheckedOut.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtDateCheckedOut.Properties.ReadOnly = True
        Me.txtDateCheckedOut.Size = New System.Drawing.Size(155, 20)
        Me.txtDateCheckedOut.StyleController = Me.LayoutControl1
        Me.txtDateCheckedOut.TabIndex = 17
        '
        'txtDueDate
        '
        Me.txtDueDate.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsTools, "DueDate", True))
        Me.txtDueDate.EditValue = Nothing
        Me.txtDueDate.Location = New System.Drawing.Point(556, 343)
        Me.txtDueDate.MenuManager = Me.RibbonControl1
        Me.txtDueDate.Name = "txtDueDate"
        Me.txtDueDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.TopLeft, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject3, "", Nothing, Nothing, True)})
        Me.txtDueDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtDueDate.Properties.ReadOnly = True
        Me.txtDueDate.Size = New System.Drawing.Size(164, 20)
        Me.txtDueDate.StyleController = Me.LayoutControl1
        Me.txtDueDate.TabIndex = 18
        '
        'cboClassification
        '
        Me.cboClassification.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTools, "Classification", True))
        Me.cboClassification.Location = New System.Drawing.Point(115, 119)
        Me.cboClassification.MenuManager = Me.RibbonControl1
        Me.cboClassification.Name = "cboClassification"
        Me.cboClassification.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
        Me.cboClassification.Size = New System.Drawing.Size(348, 20)
        Me.cboClassification.StyleController = Me.LayoutControl1
        Me.cboClassification.TabIndex = 22
        '
        'cboLocation
        '
        Me.cboLocation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTools, "Location", True))
        Me.cboLocation.Location = New System.Drawing.Point(115, 93)
        Me.cboLocation.MenuManager = Me.RibbonControl1
        Me.cboLocation.Name = "cboLocation"
        Me.cboLocation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Delete)})
    End Sub
End Class
