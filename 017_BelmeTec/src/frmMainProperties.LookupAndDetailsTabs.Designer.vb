Partial Class frmMainProperties
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
Private Sub InitializeComponentLookupAndDetailsTabs()

        'frmMainProperties
        '
        Me.imagesLarge.TransparentColor = System.Drawing.Color.Transparent
        Me.imagesLarge.Images.SetKeyName(0, "Special_Fields_Props_32h.png")
        Me.imagesLarge.Images.SetKeyName(1, "Special_List_32h.png")
        Me.imagesLarge.Images.SetKeyName(2, "Special_Selectedh.png")
        Me.imagesLarge.Images.SetKeyName(3, "PropertyAdd_32h.png")
        Me.imagesLarge.Images.SetKeyName(4, "Save_32x32h.png")
        Me.imagesLarge.Images.SetKeyName(5, "2WorkOrder_Asset_Red_32h.png")
        Me.imagesLarge.Images.SetKeyName(6, "Preview_32x32h.ico")
        Me.imagesLarge.Images.SetKeyName(7, "Print_32x32h.png")
        Me.imagesLarge.Images.SetKeyName(8, "PrintDialog_32x32h.png")
        Me.imagesLarge.Images.SetKeyName(9, "realvista_general_printer_32.png")
        Me.imagesLarge.Images.SetKeyName(10, "Notes_32h.png")
        Me.imagesLarge.Images.SetKeyName(11, "Machinery 32h.png")
        Me.imagesLarge.Images.SetKeyName(12, "Desk32h.png")
        Me.imagesLarge.Images.SetKeyName(13, "Print_32.png")
        Me.imagesLarge.Images.SetKeyName(14, "Find32.png")
        Me.imagesLarge.Images.SetKeyName(15, "Close2_32h.png")
        Me.imagesLarge.Images.SetKeyName(16, "Company 32h.png")
        Me.imagesLarge.Images.SetKeyName(17, "realvista_medical_hospital_bed_32h.png")
        Me.imagesLarge.Images.SetKeyName(18, "table_options32h.png")
        Me.imagesLarge.Images.SetKeyName(19, "table_print32h.png")
        Me.imagesLarge.Images.SetKeyName(20, "table_save32h.png")
        Me.imagesLarge.Images.SetKeyName(21, "table-undo32h.png")
        '
        'rpProperties
        '
        Me.rpProperties.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgRecords, Me.rgNotes, Me.rgPrintOptions, Me.rgFind, Me.rgExit})
        Me.rpProperties.Name = "rpProperties"
        Me.rpProperties.Text = "Properties"
        '
        'rgRecords
        '
        Me.rgRecords.ItemLinks.Add(Me.rbAddNew)
        Me.rgRecords.ItemLinks.Add(Me.rbSaveChanges)
        Me.rgRecords.Name = "rgRecords"
        Me.rgRecords.ShowCaptionButton = False
        Me.rgRecords.Text = "Records"
        '
        'rgNotes
        '
        Me.rgNotes.ItemLinks.Add(Me.rbPropNotes)
        Me.rgNotes.Name = "rgNotes"
        Me.rgNotes.ShowCaptionButton = False
        Me.rgNotes.Text = "Notes"
        '
        'rgPrintOptions
        '
        Me.rgPrintOptions.ItemLinks.Add(Me.rbPrintAssets)
        Me.rgPrintOptions.ItemLinks.Add(Me.rmInventory)
        Me.rgPrintOptions.ItemLinks.Add(Me.rbPrintNotes)
        Me.rgPrintOptions.Name = "rgPrintOptions"
        Me.rgPrintOptions.ShowCaptionButton = False
        Me.rgPrintOptions.Text = "Print Options"
        '
        'rgFind
        '
        Me.rgFind.ItemLinks.Add(Me.rbSearch)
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
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.HideWhenMerging = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblRecordxOFx)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblCurrentRecord)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 612)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1259, 32)
        '
        'tabControl
        '
        Me.tabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabControl.Location = New System.Drawing.Point(240, 145)
        Me.tabControl.Name = "tabControl"
        Me.tabControl.SelectedTabPage = Me.tabLookup
        Me.tabControl.Size = New System.Drawing.Size(1019, 467)
        Me.tabControl.TabIndex = 2
        Me.tabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabLookup, Me.tabDetails, Me.tabAssets, Me.tabInventory, Me.tabTreeDocs})
        '
        'tabLookup
        '
        Me.tabLookup.Controls.Add(Me.SplitContainerControl2)
        Me.tabLookup.Name = "tabLookup"
        Me.tabLookup.Size = New System.Drawing.Size(1013, 439)
        Me.tabLookup.Text = "Lookup"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Horizontal = False
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.ckShowGrouping)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.ckFilterRow)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.gridLookup)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(1013, 439)
        Me.SplitContainerControl2.SplitterPosition = 30
        Me.SplitContainerControl2.TabIndex = 0
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'ckShowGrouping
        '
        Me.ckShowGrouping.EditValue = True
        Me.ckShowGrouping.Location = New System.Drawing.Point(181, 11)
        Me.ckShowGrouping.MenuManager = Me.RibbonControl1
        Me.ckShowGrouping.Name = "ckShowGrouping"
        Me.ckShowGrouping.Properties.Caption = "Show Grouping"
        Me.ckShowGrouping.Size = New System.Drawing.Size(107, 15)
        Me.ckShowGrouping.TabIndex = 10
        '
        'ckFilterRow
        '
        Me.ckFilterRow.EditValue = True
        Me.ckFilterRow.Location = New System.Drawing.Point(18, 11)
        Me.ckFilterRow.MenuManager = Me.RibbonControl1
        Me.ckFilterRow.Name = "ckFilterRow"
        Me.ckFilterRow.Properties.Caption = "Show Filter Row"
        Me.ckFilterRow.Size = New System.Drawing.Size(112, 15)
        Me.ckFilterRow.TabIndex = 9
        '
        'gridLookup
        '
        Me.gridLookup.DataSource = Me.bsProperties
        Me.gridLookup.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridLookup.Location = New System.Drawing.Point(0, 0)
        Me.gridLookup.MainView = Me.GridView1
        Me.gridLookup.MenuManager = Me.RibbonControl1
        Me.gridLookup.Name = "gridLookup"
        Me.gridLookup.Size = New System.Drawing.Size(1013, 403)
        Me.gridLookup.TabIndex = 1
        Me.gridLookup.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'bsProperties
        '
        Me.bsProperties.DataMember = "Properties"
        Me.bsProperties.DataSource = Me.MCMainDataSet
        '
        'MCMainDataSet
        '
        Me.MCMainDataSet.DataSetName = "MCMainDataSet"
        Me.MCMainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID, Me.colEquipCnt, Me.colClientCnt, Me.colDescription, Me.colContactName, Me.colContactTitle, Me.colAddress1, Me.colAddress2, Me.colCity, Me.colState, Me.colPostalCode, Me.colContactPhone, Me.colNotes, Me.colDirections, Me.colContactExt, Me.colContactEmail, Me.colCountry, Me.colUser1, Me.colUser2, Me.colUser3, Me.colUser4, Me.colUser5, Me.colUser6, Me.colUser7, Me.colUser8, Me.colIsActive})
        Me.GridView1.GridControl = Me.gridLookup
        Me.GridView1.Name = "GridView1"
        '
        'colUniqueID
        '
        Me.colUniqueID.FieldName = "UniqueID"
        Me.colUniqueID.Name = "colUniqueID"
        Me.colUniqueID.OptionsColumn.AllowEdit = False
        '
        'colEquipCnt
        '
        Me.colEquipCnt.FieldName = "EquipCnt"
        Me.colEquipCnt.Name = "colEquipCnt"
        Me.colEquipCnt.OptionsColumn.AllowEdit = False
        '
        'colClientCnt
        '
        Me.colClientCnt.FieldName = "ClientCnt"
        Me.colClientCnt.Name = "colClientCnt"
        Me.colClientCnt.OptionsColumn.AllowEdit = False
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 0
        '
        'colContactName
        '
        Me.colContactName.FieldName = "ContactName"
        Me.colContactName.Name = "colContactName"
        Me.colContactName.OptionsColumn.AllowEdit = False
        Me.colContactName.Visible = True
        Me.colContactName.VisibleIndex = 1
        '
        'colContactTitle
        '
        Me.colContactTitle.FieldName = "ContactTitle"
        Me.colContactTitle.Name = "colContactTitle"
        Me.colContactTitle.OptionsColumn.AllowEdit = False
        Me.colContactTitle.Visible = True
        Me.colContactTitle.VisibleIndex = 2
        '
        'colAddress1
        '
        Me.colAddress1.FieldName = "Address1"
        Me.colAddress1.Name = "colAddress1"
        Me.colAddress1.OptionsColumn.AllowEdit = False
        Me.colAddress1.Visible = True
        Me.colAddress1.VisibleIndex = 4
        '
        'colAddress2
        '
        Me.colAddress2.FieldName = "Address2"
        Me.colAddress2.Name = "colAddress2"
        Me.colAddress2.OptionsColumn.AllowEdit = False
        Me.colAddress2.Visible = True
        Me.colAddress2.VisibleIndex = 5
        '
        'colCity
        '
        Me.colCity.FieldName = "City"
        Me.colCity.Name = "colCity"
        Me.colCity.OptionsColumn.AllowEdit = False
        Me.colCity.Visible = True
        Me.colCity.VisibleIndex = 6
        '
        'colState
        '
        Me.colState.FieldName = "State"
        Me.colState.Name = "colState"
        Me.colState.OptionsColumn.AllowEdit = False
        Me.colState.Visible = True
        Me.colState.VisibleIndex = 7
        '
        'colPostalCode
        '
        Me.colPostalCode.FieldName = "PostalCode"
        Me.colPostalCode.Name = "colPostalCode"
        Me.colPostalCode.OptionsColumn.AllowEdit = False
        Me.colPostalCode.Visible = True
        Me.colPostalCode.VisibleIndex = 8
        '
        'colContactPhone
        '
        Me.colContactPhone.FieldName = "ContactPhone"
        Me.colContactPhone.Name = "colContactPhone"
        Me.colContactPhone.OptionsColumn.AllowEdit = False
        '
        'colNotes
        '
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        Me.colNotes.OptionsColumn.AllowEdit = False
        '
        'colDirections
        '
        Me.colDirections.FieldName = "Directions"
        Me.colDirections.Name = "colDirections"
        Me.colDirections.OptionsColumn.AllowEdit = False
        '
        'colContactExt
        '
        Me.colContactExt.FieldName = "ContactExt"
        Me.colContactExt.Name = "colContactExt"
        Me.colContactExt.OptionsColumn.AllowEdit = False
        '
        'colContactEmail
        '
        Me.colContactEmail.FieldName = "ContactEmail"
        Me.colContactEmail.Name = "colContactEmail"
        Me.colContactEmail.OptionsColumn.AllowEdit = False
        Me.colContactEmail.Visible = True
        Me.colContactEmail.VisibleIndex = 3
        '
        'colCountry
        '
        Me.colCountry.FieldName = "Country"
        Me.colCountry.Name = "colCountry"
        Me.colCountry.OptionsColumn.AllowEdit = False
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
        'colUser3
        '
        Me.colUser3.FieldName = "User3"
        Me.colUser3.Name = "colUser3"
        Me.colUser3.OptionsColumn.AllowEdit = False
        '
        'colUser4
        '
        Me.colUser4.FieldName = "User4"
        Me.colUser4.Name = "colUser4"
        Me.colUser4.OptionsColumn.AllowEdit = False
        '
        'colUser5
        '
        Me.colUser5.FieldName = "User5"
        Me.colUser5.Name = "colUser5"
        Me.colUser5.OptionsColumn.AllowEdit = False
        '
        'colUser6
        '
        Me.colUser6.FieldName = "User6"
        Me.colUser6.Name = "colUser6"
        Me.colUser6.OptionsColumn.AllowEdit = False
        '
        'colUser7
        '
        Me.colUser7.FieldName = "User7"
        Me.colUser7.Name = "colUser7"
        Me.colUser7.OptionsColumn.AllowEdit = False
        '
        'colUser8
        '
        Me.colUser8.FieldName = "User8"
        Me.colUser8.Name = "colUser8"
        Me.colUser8.OptionsColumn.AllowEdit = False
        '
        'colIsActive
        '
        Me.colIsActive.FieldName = "IsActive"
        Me.colIsActive.Name = "colIsActive"
        Me.colIsActive.OptionsColumn.AllowEdit = False
        '
        'tabDetails
        '
        Me.tabDetails.Controls.Add(Me.LayoutControl1)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Size = New System.Drawing.Size(1013, 439)
        Me.tabDetails.Text = "Details"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.btnEditDirections)
        Me.LayoutControl1.Controls.Add(Me.btnCountry)
        Me.LayoutControl1.Controls.Add(Me.cboContactTitle)
        Me.LayoutControl1.Controls.Add(Me.btnContactTitle)
        Me.LayoutControl1.Controls.Add(Me.dataSpecial)
        Me.LayoutControl1.Controls.Add(Me.gridSpecial)
        Me.LayoutControl1.Controls.Add(Me.txtDirections)
        Me.LayoutControl1.Controls.Add(Me.txtUser8)
        Me.LayoutControl1.Controls.Add(Me.txtUser4)
        Me.LayoutControl1.Controls.Add(Me.txtUser7)
        Me.LayoutControl1.Controls.Add(Me.txtUser3)
        Me.LayoutControl1.Controls.Add(Me.txtUser6)
        Me.LayoutControl1.Controls.Add(Me.txtUser2)
        Me.LayoutControl1.Controls.Add(Me.txtUser5)
        Me.LayoutControl1.Controls.Add(Me.txtUser1)
        Me.LayoutControl1.Controls.Add(Me.txtEmail)
        Me.LayoutControl1.Controls.Add(Me.txtPostal)
        Me.LayoutControl1.Controls.Add(Me.txtExtension)
        Me.LayoutControl1.Controls.Add(Me.txtPhoneNo)
        Me.LayoutControl1.Controls.Add(Me.txtCity)
        Me.LayoutControl1.Controls.Add(Me.txtAddress2)
        Me.LayoutControl1.Controls.Add(Me.txtAddress1)
        Me.LayoutControl1.Controls.Add(Me.txtDescription)
        Me.LayoutControl1.Controls.Add(Me.txtContact)
        Me.LayoutControl1.Controls.Add(Me.txtState)
        Me.LayoutControl1.Controls.Add(Me.cboCountry)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1013, 439)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btnEditDirections
        '
        Me.btnEditDirections.Location = New System.Drawing.Point(937, 347)
        Me.btnEditDirections.Name = "btnEditDirections"
        Me.btnEditDirections.Size = New System.Drawing.Size(52, 22)
        Me.btnEditDirections.StyleController = Me.LayoutControl1
        Me.btnEditDirections.TabIndex = 30
        Me.btnEditDirections.Text = "Edit"
        '
        'btnCountry
        '
        Me.btnCountry.Location = New System.Drawing.Point(798, 139)
        Me.btnCountry.Name = "btnCountry"
        Me.btnCountry.Size = New System.Drawing.Size(58, 22)
        Me.btnCountry.StyleController = Me.LayoutControl1
        Me.btnCountry.TabIndex = 29
        Me.btnCountry.Text = "Manage"
        '
        'cboContactTitle
        '
        Me.cboContactTitle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "ContactTitle", True))
        Me.cboContactTitle.Location = New System.Drawing.Point(125, 91)
        Me.cboContactTitle.MenuManager = Me.RibbonControl1
        Me.cboContactTitle.Name = "cboContactTitle"
        Me.cboContactTitle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboContactTitle.Size = New System.Drawing.Size(272, 20)
        Me.cboContactTitle.StyleController = Me.LayoutControl1
        Me.cboContactTitle.TabIndex = 28
        '
        'btnContactTitle
        '
        Me.btnContactTitle.Location = New System.Drawing.Point(401, 91)
        Me.btnContactTitle.Name = "btnContactTitle"
        Me.btnContactTitle.Size = New System.Drawing.Size(68, 22)
        Me.btnContactTitle.StyleController = Me.LayoutControl1
        Me.btnContactTitle.TabIndex = 27
        Me.btnContactTitle.Text = "Manage"
        '
        'dataSpecial
        '
        Me.dataSpecial.DataSource = Me.bsSpecial
        Me.dataSpecial.Location = New System.Drawing.Point(24, 281)
        Me.dataSpecial.Name = "dataSpecial"
        Me.dataSpecial.Size = New System.Drawing.Size(215, 19)
        Me.dataSpecial.StyleController = Me.LayoutControl1
        Me.dataSpecial.TabIndex = 26
        Me.dataSpecial.Text = "DataNavigator1"
        '
        'bsSpecial
        '
        Me.bsSpecial.DataMember = "Special"
        Me.bsSpecial.DataSource = Me.MCMainDataSet
        '
        'gridSpecial
        '
        Me.gridSpecial.DataSource = Me.bsSpecial
        Me.gridSpecial.Location = New System.Drawing.Point(24, 208)
        Me.gridSpecial.MainView = Me.GridView2
        Me.gridSpecial.MenuManager = Me.RibbonControl1
        Me.gridSpecial.Name = "gridSpecial"
        Me.gridSpecial.Size = New System.Drawing.Size(215, 69)
        Me.gridSpecial.TabIndex = 25
        Me.gridSpecial.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID1, Me.colParentUID, Me.colModuleNo, Me.colType, Me.colGroupName, Me.colTitle1, Me.colTitle2, Me.colTitle3, Me.colTitle4, Me.colTitle5, Me.colTitle6, Me.colTitle7, Me.colTitle8, Me.colTitle9, Me.colTitle10, Me.colField1, Me.colField2, Me.colField3, Me.colField4, Me.colField5, Me.colField6, Me.colField7, Me.colField8, Me.colField9, Me.colField10})
        Me.GridView2.GridControl = Me.gridSpecial
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colUniqueID1
        '
        Me.colUniqueID1.FieldName = "UniqueID"
        Me.colUniqueID1.Name = "colUniqueID1"
        '
        'colParentUID
        '
        Me.colParentUID.FieldName = "ParentUID"
        Me.colParentUID.Name = "colParentUID"
        '
        'colModuleNo
        '
        Me.colModuleNo.FieldName = "ModuleNo"
        Me.colModuleNo.Name = "colModuleNo"
        '
        'colType
        '
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        '
        'colGroupName
        '
        Me.colGroupName.FieldName = "GroupName"
        Me.colGroupName.Name = "colGroupName"
        Me.colGroupName.Visible = True
        Me.colGroupName.VisibleIndex = 0
        '
        'colTitle1
        '
        Me.colTitle1.FieldName = "Title1"
        Me.colTitle1.Name = "colTitle1"
        '
        'colTitle2
        '
        Me.colTitle2.FieldName = "Title2"
        Me.colTitle2.Name = "colTitle2"
        '
        'colTitle3
        '
        Me.colTitle3.FieldName = "Title3"
        Me.colTitle3.Name = "colTitle3"
        '
        'colTitle4
        '
        Me.colTitle4.FieldName = "Title4"
        Me.colTitle4.Name = "colTitle4"
        '
        'colTitle5
        '
        Me.colTitle5.FieldName = "Title5"
        Me.colTitle5.Name = "colTitle5"
        '
        'colTitle6
        '
        Me.colTitle6.FieldName = "Title6"
        Me.colTitle6.Name = "colTitle6"
        '
        'colTitle7
        '
        Me.colTitle7.FieldName = "Title7"
        Me.colTitle7.Name = "colTitle7"
        '
        'colTitle8
        '
        Me.colTitle8.FieldName = "Title8"
        Me.colTitle8.Name = "colTitle8"
        '
        'colTitle9
        '
        Me.colTitle9.FieldName = "Title9"
        Me.colTitle9.Name = "colTitle9"
        '
        'colTitle10
        '
        Me.colTitle10.FieldName = "Title10"
        Me.colTitle10.Name = "colTitle10"
        '
        'colField1
        '
        Me.colField1.FieldName = "Field1"
        Me.colField1.Name = "colField1"
        '
        'colField2
        '
        Me.colField2.FieldName = "Field2"
        Me.colField2.Name = "colField2"
        '
        'colField3
        '
        Me.colField3.FieldName = "Field3"
        Me.colField3.Name = "colField3"
        '
        'colField4
        '
        Me.colField4.FieldName = "Field4"
        Me.colField4.Name = "colField4"
        '
        'colField5
        '
        Me.colField5.FieldName = "Field5"
        Me.colField5.Name = "colField5"
        '
        'colField6
        '
        Me.colField6.FieldName = "Field6"
        Me.colField6.Name = "colField6"
        '
        'colField7
        '
        Me.colField7.FieldName = "Field7"
        Me.colField7.Name = "colField7"
        '
        'colField8
        '
        Me.colField8.FieldName = "Field8"
        Me.colField8.Name = "colField8"
        '
        'colField9
        '
        Me.colField9.FieldName = "Field9"
        Me.colField9.Name = "colField9"
        '
        'colField10
        '
        Me.colField10.FieldName = "Field10"
        Me.colField10.Name = "colField10"
        '
        'txtDirections
        '
        Me.txtDirections.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "Directions", True))
        Me.txtDirections.Location = New System.Drawing.Point(24, 347)
        Me.txtDirections.MenuManager = Me.RibbonControl1
        Me.txtDirections.Name = "txtDirections"
        Me.txtDirections.Size = New System.Drawing.Size(909, 68)
        Me.txtDirections.StyleController = Me.LayoutControl1
        Me.txtDirections.TabIndex = 24
        Me.txtDirections.UseOptimizedRendering = True
        '
        'txtUser8
        '
        Me.txtUser8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field8", True))
        Me.txtUser8.Location = New System.Drawing.Point(706, 280)
        Me.txtUser8.MenuManager = Me.RibbonControl1
        Me.txtUser8.Name = "txtUser8"
        Me.txtUser8.Size = New System.Drawing.Size(283, 20)
        Me.txtUser8.StyleController = Me.LayoutControl1
        Me.txtUser8.TabIndex = 23
        '
        'txtUser4
        '
        Me.txtUser4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field4", True))
        Me.txtUser4.Location = New System.Drawing.Point(344, 280)
        Me.txtUser4.MenuManager = Me.RibbonControl1
        Me.txtUser4.Name = "txtUser4"
        Me.txtUser4.Size = New System.Drawing.Size(257, 20)
        Me.txtUser4.StyleController = Me.LayoutControl1
        Me.txtUser4.TabIndex = 22
        '
        'txtUser7
        '
        Me.txtUser7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field7", True))
        Me.txtUser7.Location = New System.Drawing.Point(706, 256)
        Me.txtUser7.MenuManager = Me.RibbonControl1
        Me.txtUser7.Name = "txtUser7"
        Me.txtUser7.Size = New System.Drawing.Size(283, 20)
        Me.txtUser7.StyleController = Me.LayoutControl1
        Me.txtUser7.TabIndex = 21
        '
        'txtUser3
        '
        Me.txtUser3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field3", True))
        Me.txtUser3.Location = New System.Drawing.Point(344, 256)
        Me.txtUser3.MenuManager = Me.RibbonControl1
        Me.txtUser3.Name = "txtUser3"
        Me.txtUser3.Size = New System.Drawing.Size(257, 20)
        Me.txtUser3.StyleController = Me.LayoutControl1
        Me.txtUser3.TabIndex = 20
        '
        'txtUser6
        '
        Me.txtUser6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field6", True))
        Me.txtUser6.Location = New System.Drawing.Point(706, 232)
        Me.txtUser6.MenuManager = Me.RibbonControl1
        Me.txtUser6.Name = "txtUser6"
        Me.txtUser6.Size = New System.Drawing.Size(283, 20)
        Me.txtUser6.StyleController = Me.LayoutControl1
        Me.txtUser6.TabIndex = 19
        '
        'txtUser2
        '
        Me.txtUser2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field2", True))
        Me.txtUser2.Location = New System.Drawing.Point(344, 232)
        Me.txtUser2.MenuManager = Me.RibbonControl1
        Me.txtUser2.Name = "txtUser2"
        Me.txtUser2.Size = New System.Drawing.Size(257, 20)
        Me.txtUser2.StyleController = Me.LayoutControl1
        Me.txtUser2.TabIndex = 18
        '
        'txtUser5
        '
        Me.txtUser5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field5", True))
        Me.txtUser5.Location = New System.Drawing.Point(706, 208)
        Me.txtUser5.MenuManager = Me.RibbonControl1
        Me.txtUser5.Name = "txtUser5"
        Me.txtUser5.Size = New System.Drawing.Size(283, 20)
        Me.txtUser5.StyleController = Me.LayoutControl1
        Me.txtUser5.TabIndex = 17
        '
        'txtUser1
        '
        Me.txtUser1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field1", True))
        Me.txtUser1.Location = New System.Drawing.Point(344, 208)
        Me.txtUser1.MenuManager = Me.RibbonControl1
        Me.txtUser1.Name = "txtUser1"
        Me.txtUser1.Size = New System.Drawing.Size(257, 20)
        Me.txtUser1.StyleController = Me.LayoutControl1
        Me.txtUser1.TabIndex = 16
        '
        'txtEmail
        '
        Me.txtEmail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "ContactEmail", True))
        Me.txtEmail.Location = New System.Drawing.Point(125, 141)
        Me.txtEmail.MenuManager = Me.RibbonControl1
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtEmail.Size = New System.Drawing.Size(344, 20)
        Me.txtEmail.StyleController = Me.LayoutControl1
        Me.txtEmail.TabIndex = 14
        '
        'txtPostal
        '
        Me.txtPostal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "PostalCode", True))
        Me.txtPostal.Location = New System.Drawing.Point(901, 115)
        Me.txtPostal.MenuManager = Me.RibbonControl1
        Me.txtPostal.Name = "txtPostal"
        Me.txtPostal.Size = New System.Drawing.Size(88, 20)
        Me.txtPostal.StyleController = Me.LayoutControl1
        Me.txtPostal.TabIndex = 13
        '
        'txtExtension
        '
        Me.txtExtension.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "ContactExt", True))
        Me.txtExtension.Location = New System.Drawing.Point(368, 117)
        Me.txtExtension.MenuManager = Me.RibbonControl1
        Me.txtExtension.Name = "txtExtension"
        Me.txtExtension.Size = New System.Drawing.Size(101, 20)
        Me.txtExtension.StyleController = Me.LayoutControl1
        Me.txtExtension.TabIndex = 12
        '
        'txtPhoneNo
        '
        Me.txtPhoneNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "ContactPhone", True))
        Me.txtPhoneNo.Location = New System.Drawing.Point(125, 117)
        Me.txtPhoneNo.MenuManager = Me.RibbonControl1
        Me.txtPhoneNo.Name = "txtPhoneNo"
        Me.txtPhoneNo.Size = New System.Drawing.Size(138, 20)
        Me.txtPhoneNo.StyleController = Me.LayoutControl1
        Me.txtPhoneNo.TabIndex = 10
        '
        'txtCity
        '
        Me.txtCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "City", True))
        Me.txtCity.Location = New System.Drawing.Point(598, 91)
        Me.txtCity.MenuManager = Me.RibbonControl1
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Size = New System.Drawing.Size(391, 20)
        Me.txtCity.StyleController = Me.LayoutControl1
        Me.txtCity.TabIndex = 9
        '
        'txtAddress2
        '
        Me.txtAddress2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "Address2", True))
        Me.txtAddress2.Location = New System.Drawing.Point(598, 67)
        Me.txtAddress2.MenuManager = Me.RibbonControl1
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Size = New System.Drawing.Size(391, 20)
        Me.txtAddress2.StyleController = Me.LayoutControl1
        Me.txtAddress2.TabIndex = 7
        '
        'txtAddress1
        '
        Me.txtAddress1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "Address1", True))
        Me.txtAddress1.Location = New System.Drawing.Point(598, 43)
        Me.txtAddress1.MenuManager = Me.RibbonControl1
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Size = New System.Drawing.Size(391, 20)
        Me.txtAddress1.StyleController = Me.LayoutControl1
        Me.txtAddress1.TabIndex = 5
        '
        'txtDescription
        '
        Me.txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "Description", True))
        Me.txtDescription.Location = New System.Drawing.Point(125, 43)
        Me.txtDescription.MenuManager = Me.RibbonControl1
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Properties.MaxLength = 50
        Me.txtDescription.Size = New System.Drawing.Size(344, 20)
        Me.txtDescription.StyleController = Me.LayoutControl1
        Me.txtDescription.TabIndex = 4
        '
        'txtContact
        '
        Me.txtContact.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "ContactName", True))
        Me.txtContact.Location = New System.Drawing.Point(125, 67)
        Me.txtContact.MenuManager = Me.RibbonControl1
        Me.txtContact.Name = "txtContact"
        Me.txtContact.Size = New System.Drawing.Size(344, 20)
        Me.txtContact.StyleController = Me.LayoutControl1
        Me.txtContact.TabIndex = 6
        '
        'txtState
        '
        Me.txtState.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsProperties, "State", True))
        Me.txtState.Location = New System.Drawing.Point(598, 115)
        Me.txtState.MenuManager = Me.RibbonControl1
        Me.txtState.Name = "txtState"
        Me.txtState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtState.Size = New System.Drawing.Size(198, 20)
        Me.txtState.StyleController = Me.LayoutControl1
        Me.txtState.TabIndex = 11
        '
        'cboCountry
        '
        Me.cboCountry.Location = New System.Drawing.Point(598, 139)
        Me.cboCountry.MenuManager = Me.RibbonControl1
        Me.cboCountry.Name = "cboCountry"
        Me.cboCountry.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCountry.Size = New System.Drawing.Size(196, 20)
        Me.cboCountry.StyleController = Me.LayoutControl1
        Me.cboCountry.TabIndex = 15
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.grpContactInfo, Me.grpAddress, Me.grpSpecial, Me.grpDirections})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1013, 439)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'grpContactInfo
        '
        Me.grpContactInfo.CustomizationFormText = "Contact Information"
        Me.grpContactInfo.ExpandButtonVisible = True
        Me.grpContactInfo.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblDescription, Me.lblContact, Me.lblPhoneNo, Me.lblPhoneExt, Me.lblEmail, Me.LayoutControlItem3, Me.LayoutControlItem4})
        Me.grpContactInfo.Location = New System.Drawing.Point(0, 0)
        Me.grpContactInfo.Name = "grpContactInfo"
        Me.grpContactInfo.Size = New System.Drawing.Size(473, 165)
        Me.grpContactInfo.Text = "Contact Information"
        '
        'lblDescription
        '
        Me.lblDescription.Control = Me.txtDescription
        Me.lblDescription.CustomizationFormText = "Property Description"
        Me.lblDescription.Location = New System.Drawing.Point(0, 0)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(449, 24)
        Me.lblDescription.Text = "Property Description"
        Me.lblDescription.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblContact
        '
        Me.lblContact.Control = Me.txtContact
        Me.lblContact.CustomizationFormText = "Primary Contact"
        Me.lblContact.Location = New System.Drawing.Point(0, 24)
        Me.lblContact.Name = "lblContact"
        Me.lblContact.Size = New System.Drawing.Size(449, 24)
        Me.lblContact.Text = "Primary Contact"
        Me.lblContact.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblPhoneNo
        '
        Me.lblPhoneNo.Control = Me.txtPhoneNo
        Me.lblPhoneNo.CustomizationFormText = "Phone Number"
        Me.lblPhoneNo.Location = New System.Drawing.Point(0, 74)
        Me.lblPhoneNo.Name = "lblPhoneNo"
        Me.lblPhoneNo.Size = New System.Drawing.Size(243, 24)
        Me.lblPhoneNo.Text = "Phone Number"
        Me.lblPhoneNo.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblPhoneExt
        '
        Me.lblPhoneExt.Control = Me.txtExtension
        Me.lblPhoneExt.CustomizationFormText = "Extension"
        Me.lblPhoneExt.Location = New System.Drawing.Point(243, 74)
        Me.lblPhoneExt.Name = "lblPhoneExt"
        Me.lblPhoneExt.Size = New System.Drawing.Size(206, 24)
        Me.lblPhoneExt.Text = "Extension"
        Me.lblPhoneExt.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblEmail
        '
        Me.lblEmail.Control = Me.txtEmail
        Me.lblEmail.CustomizationFormText = "Contact Email"
        Me.lblEmail.Location = New System.Drawing.Point(0, 98)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(449, 24)
        Me.lblEmail.Text = "Contact Email"
        Me.lblEmail.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnContactTitle
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(377, 48)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(72, 26)
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.cboContactTitle
        Me.LayoutControlItem4.CustomizationFormText = "Contact Title"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(377, 26)
        Me.LayoutControlItem4.Text = "Contact Title"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(98, 13)
        '
        'grpAddress
        '
        Me.grpAddress.CustomizationFormText = "Address Information"
        Me.grpAddress.ExpandButtonVisible = True
        Me.grpAddress.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblAddress1, Me.lblAddress2, Me.lblCity, Me.lblState, Me.lblPostal, Me.lblCountry, Me.EmptySpaceItem5, Me.LayoutControlItem10})
        Me.grpAddress.Location = New System.Drawing.Point(473, 0)
        Me.grpAddress.Name = "grpAddress"
        Me.grpAddress.Size = New System.Drawing.Size(520, 165)
        Me.grpAddress.Text = "Address Information"
        '
        'lblAddress1
        '
        Me.lblAddress1.Control = Me.txtAddress1
        Me.lblAddress1.CustomizationFormText = "Property Address 1"
        Me.lblAddress1.Location = New System.Drawing.Point(0, 0)
        Me.lblAddress1.Name = "lblAddress1"
        Me.lblAddress1.Size = New System.Drawing.Size(496, 24)
        Me.lblAddress1.Text = "Property Address 1"
        Me.lblAddress1.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblAddress2
        '
        Me.lblAddress2.Control = Me.txtAddress2
        Me.lblAddress2.CustomizationFormText = "Property Address 2"
        Me.lblAddress2.Location = New System.Drawing.Point(0, 24)
        Me.lblAddress2.Name = "lblAddress2"
        Me.lblAddress2.Size = New System.Drawing.Size(496, 24)
        Me.lblAddress2.Text = "Property Address 2"
        Me.lblAddress2.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblCity
        '
        Me.lblCity.Control = Me.txtCity
        Me.lblCity.CustomizationFormText = "Property City"
        Me.lblCity.Location = New System.Drawing.Point(0, 48)
        Me.lblCity.Name = "lblCity"

    End Sub

End Class
