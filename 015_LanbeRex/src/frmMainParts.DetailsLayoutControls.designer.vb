Partial Class frmMainParts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentDetailsLayoutControls()

        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainParts))
        Dim SuperToolTip25 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem25 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem25 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip26 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem26 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem26 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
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
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SerializableAppearanceObject2 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Me.groupMainReports.ItemLinks.Add(Me.mnuInventoryReport)
        Me.groupMainReports.ItemLinks.Add(Me.rbRepordWizard)
        Me.groupMainReports.ItemLinks.Add(Me.rbUnderstckReport)
        Me.groupMainReports.ItemLinks.Add(Me.rbInventoryTransfer)
        Me.groupMainReports.Name = "groupMainReports"
        Me.groupMainReports.ShowCaptionButton = False
        Me.groupMainReports.Text = "Main Reports"
        Me.groupUsageReports.ItemLinks.Add(Me.rbReportMovement)
        Me.groupUsageReports.ItemLinks.Add(Me.rbReportCheckedout)
        Me.groupUsageReports.ItemLinks.Add(Me.menuMoveByDates)
        Me.groupUsageReports.Name = "groupUsageReports"
        Me.groupUsageReports.ShowCaptionButton = False
        Me.groupUsageReports.Text = "Usage Reports"
        Me.rgRptAssignments.ItemLinks.Add(Me.rbGroupsReport)
        Me.rgRptAssignments.ItemLinks.Add(Me.rbEquipReport)
        Me.rgRptAssignments.Name = "rgRptAssignments"
        Me.rgRptAssignments.ShowCaptionButton = False
        Me.rgRptAssignments.Text = "Assignments"
        Me.rgLabels.ItemLinks.Add(Me.rbPrintBarCode)
        Me.rgLabels.Name = "rgLabels"
        Me.rgLabels.ShowCaptionButton = False
        Me.rgLabels.Text = "Labels"
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblRecordxOFx)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblCurrentRecord)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 650)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1259, 32)
        Me.colField10.FieldName = "Field10"
        Me.colField10.Name = "colField10"
        Me.colField9.FieldName = "Field9"
        Me.colField9.Name = "colField9"
        Me.colField8.FieldName = "Field8"
        Me.colField8.Name = "colField8"
        Me.btnRemoveGroup.Location = New System.Drawing.Point(711, 384)
        Me.btnRemoveGroup.Name = "btnRemoveGroup"
        Me.btnRemoveGroup.Size = New System.Drawing.Size(136, 22)
        Me.btnRemoveGroup.StyleController = Me.LayoutControl2
        ToolTipTitleItem25.Text = "Remove Group"
        ToolTipItem25.LeftIndent = 6
        ToolTipItem25.Text = "Removes the current item from the selected group"
        SuperToolTip25.Items.Add(ToolTipTitleItem25)
        SuperToolTip25.Items.Add(ToolTipItem25)
        Me.btnRemoveGroup.SuperTip = SuperToolTip25
        Me.btnRemoveGroup.TabIndex = 50
        Me.btnRemoveGroup.Text = "Remove Group"
        Me.LayoutControl2.Controls.Add(Me.gridAttachments)
        Me.LayoutControl2.Controls.Add(Me.txtUser4)
        Me.LayoutControl2.Controls.Add(Me.dataSpecial)
        Me.LayoutControl2.Controls.Add(Me.gridSpecial)
        Me.LayoutControl2.Controls.Add(Me.gridCosts)
        Me.LayoutControl2.Controls.Add(Me.btnRemoveGroup)
        Me.LayoutControl2.Controls.Add(Me.btnAddGroup)
        Me.LayoutControl2.Controls.Add(Me.listGroups)
        Me.LayoutControl2.Controls.Add(Me.btnNotes)
        Me.LayoutControl2.Controls.Add(Me.btnEditLink)
        Me.LayoutControl2.Controls.Add(Me.btnSetImage)
        Me.LayoutControl2.Controls.Add(Me.btnOpenPicture)
        Me.LayoutControl2.Controls.Add(Me.picPicture)
        Me.LayoutControl2.Controls.Add(Me.btnSaveBarcode)
        Me.LayoutControl2.Controls.Add(Me.picBarCode)
        Me.LayoutControl2.Controls.Add(Me.btnRemoveActivity)
        Me.LayoutControl2.Controls.Add(Me.txtLastActivityDate)
        Me.LayoutControl2.Controls.Add(Me.btnInsertPartNo)
        Me.LayoutControl2.Controls.Add(Me.gridMovement)
        Me.LayoutControl2.Controls.Add(Me.btnBarCodeDesigner)
        Me.LayoutControl2.Controls.Add(Me.txtBarcodeText)
        Me.LayoutControl2.Controls.Add(Me.btnOpenLink)
        Me.LayoutControl2.Controls.Add(Me.btnViewSubPart)
        Me.LayoutControl2.Controls.Add(Me.dataAttachments)
        Me.LayoutControl2.Controls.Add(Me.dataSubs)
        Me.LayoutControl2.Controls.Add(Me.gridSubstitutions)
        Me.LayoutControl2.Controls.Add(Me.txtUser1)
        Me.LayoutControl2.Controls.Add(Me.txtUser2)
        Me.LayoutControl2.Controls.Add(Me.txtUser3)
        Me.LayoutControl2.Controls.Add(Me.txtUser5)
        Me.LayoutControl2.Controls.Add(Me.txtUser6)
        Me.LayoutControl2.Controls.Add(Me.txtUser7)
        Me.LayoutControl2.Controls.Add(Me.txtUser8)
        Me.LayoutControl2.Controls.Add(Me.txtActivityType)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(1013, 477)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        Me.gridAttachments.DataSource = Me.bsAttachments
        Me.gridAttachments.Location = New System.Drawing.Point(519, 43)
        Me.gridAttachments.MainView = Me.GridView2
        Me.gridAttachments.MenuManager = Me.RibbonControl1
        Me.gridAttachments.Name = "gridAttachments"
        Me.gridAttachments.Size = New System.Drawing.Size(470, 100)
        Me.gridAttachments.TabIndex = 56
        Me.gridAttachments.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        Me.bsAttachments.DataMember = "Attachments"
        Me.bsAttachments.DataSource = Me.MCMainDataSet
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAttachID, Me.colParentID1, Me.colModule, Me.colLink, Me.colAttType, Me.colDescription3})
        Me.GridView2.GridControl = Me.gridAttachments
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsCustomization.AllowGroup = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        Me.colAttachID.FieldName = "AttachID"
        Me.colAttachID.Name = "colAttachID"
        Me.colAttachID.OptionsColumn.AllowEdit = False
        Me.colParentID1.FieldName = "ParentID"
        Me.colParentID1.Name = "colParentID1"
        Me.colParentID1.OptionsColumn.AllowEdit = False
        Me.colModule.FieldName = "Module"
        Me.colModule.Name = "colModule"
        Me.colModule.OptionsColumn.AllowEdit = False
        Me.colLink.FieldName = "Link"
        Me.colLink.Name = "colLink"
        Me.colLink.OptionsColumn.AllowEdit = False
        Me.colAttType.FieldName = "AttType"
        Me.colAttType.Name = "colAttType"
        Me.colAttType.OptionsColumn.AllowEdit = False
        Me.colDescription3.FieldName = "Description"
        Me.colDescription3.Name = "colDescription3"
        Me.colDescription3.OptionsColumn.AllowEdit = False
        Me.colDescription3.Visible = True
        Me.colDescription3.VisibleIndex = 0
        Me.txtUser4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field4", True))
        Me.txtUser4.Location = New System.Drawing.Point(363, 288)
        Me.txtUser4.MenuManager = Me.RibbonControl1
        Me.txtUser4.Name = "txtUser4"
        Me.txtUser4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser4.Size = New System.Drawing.Size(246, 20)
        Me.txtUser4.StyleController = Me.LayoutControl2
        Me.txtUser4.TabIndex = 55
        Me.dataSpecial.DataSource = Me.bsSpecial
        Me.dataSpecial.Location = New System.Drawing.Point(24, 289)
        Me.dataSpecial.Name = "dataSpecial"
        Me.dataSpecial.Size = New System.Drawing.Size(222, 19)
        Me.dataSpecial.StyleController = Me.LayoutControl2
        Me.dataSpecial.TabIndex = 54
        Me.dataSpecial.Text = "DataNavigator1"
        Me.bsSpecial.DataMember = "Special"
        Me.bsSpecial.DataSource = Me.MCMainDataSet
        Me.gridSpecial.DataSource = Me.bsSpecial
        Me.gridSpecial.Location = New System.Drawing.Point(24, 216)
        Me.gridSpecial.MainView = Me.GridView8
        Me.gridSpecial.MenuManager = Me.RibbonControl1
        Me.gridSpecial.Name = "gridSpecial"
        Me.gridSpecial.Size = New System.Drawing.Size(222, 69)
        Me.gridSpecial.TabIndex = 53
        Me.gridSpecial.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView8})
        Me.GridView8.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID4, Me.colParentUID, Me.colModuleNo, Me.colType, Me.colGroupName, Me.colTitle1, Me.colTitle2, Me.colTitle3, Me.colTitle4, Me.colTitle5, Me.colTitle6, Me.colTitle7, Me.colTitle8, Me.colTitle9, Me.colTitle10, Me.colField1, Me.colField2, Me.colField3, Me.colField4, Me.colField5, Me.colField6, Me.colField7, Me.colField8, Me.colField9, Me.colField10})
        Me.GridView8.GridControl = Me.gridSpecial
        Me.GridView8.Name = "GridView8"
        Me.GridView8.OptionsView.ShowGroupPanel = False
        Me.colUniqueID4.FieldName = "UniqueID"
        Me.colUniqueID4.Name = "colUniqueID4"
        Me.colParentUID.FieldName = "ParentUID"
        Me.colParentUID.Name = "colParentUID"
        Me.colModuleNo.FieldName = "ModuleNo"
        Me.colModuleNo.Name = "colModuleNo"
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        Me.colGroupName.FieldName = "GroupName"
        Me.colGroupName.Name = "colGroupName"
        Me.colGroupName.Visible = True
        Me.colGroupName.VisibleIndex = 0
        Me.colTitle1.FieldName = "Title1"
        Me.colTitle1.Name = "colTitle1"
        Me.colTitle2.FieldName = "Title2"
        Me.colTitle2.Name = "colTitle2"
        Me.colTitle3.FieldName = "Title3"
        Me.colTitle3.Name = "colTitle3"
        Me.colTitle4.FieldName = "Title4"
        Me.colTitle4.Name = "colTitle4"
        Me.colTitle5.FieldName = "Title5"
        Me.colTitle5.Name = "colTitle5"
        Me.colTitle6.FieldName = "Title6"
        Me.colTitle6.Name = "colTitle6"
        Me.colTitle7.FieldName = "Title7"
        Me.colTitle7.Name = "colTitle7"
        Me.colTitle8.FieldName = "Title8"
        Me.colTitle8.Name = "colTitle8"
        Me.colTitle9.FieldName = "Title9"
        Me.colTitle9.Name = "colTitle9"
        Me.colTitle10.FieldName = "Title10"
        Me.colTitle10.Name = "colTitle10"
        Me.colField1.FieldName = "Field1"
        Me.colField1.Name = "colField1"
        Me.colField2.FieldName = "Field2"
        Me.colField2.Name = "colField2"
        Me.colField3.FieldName = "Field3"
        Me.colField3.Name = "colField3"
        Me.colField4.FieldName = "Field4"
        Me.colField4.Name = "colField4"
        Me.colField5.FieldName = "Field5"
        Me.colField5.Name = "colField5"
        Me.colField6.FieldName = "Field6"
        Me.colField6.Name = "colField6"
        Me.colField7.FieldName = "Field7"
        Me.colField7.Name = "colField7"
        Me.btnAddGroup.Location = New System.Drawing.Point(711, 358)
        Me.btnAddGroup.Name = "btnAddGroup"
        Me.btnAddGroup.Size = New System.Drawing.Size(136, 22)
        Me.btnAddGroup.StyleController = Me.LayoutControl2
        ToolTipTitleItem26.Text = "Add Group"
        ToolTipItem26.LeftIndent = 6
        ToolTipItem26.Text = "Assigns the current item to a part group"
        SuperToolTip26.Items.Add(ToolTipTitleItem26)
        SuperToolTip26.Items.Add(ToolTipItem26)
        Me.btnAddGroup.SuperTip = SuperToolTip26
        Me.btnAddGroup.TabIndex = 49
        Me.btnAddGroup.Text = "Add Group"
        Me.listGroups.FormattingEnabled = True
        Me.listGroups.Location = New System.Drawing.Point(241, 358)
        Me.listGroups.Name = "listGroups"
        Me.listGroups.Size = New System.Drawing.Size(309, 95)
        Me.listGroups.TabIndex = 48
        Me.btnNotes.ImageIndex = 3
        Me.btnNotes.ImageList = Me.largeImages
        Me.btnNotes.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnNotes.Location = New System.Drawing.Point(715, 358)
        Me.btnNotes.Name = "btnNotes"
        Me.btnNotes.Size = New System.Drawing.Size(274, 55)
        Me.btnNotes.StyleController = Me.LayoutControl2
        ToolTipTitleItem19.Text = "View or Edit Parts Notes"
        ToolTipItem19.LeftIndent = 6
        ToolTipItem19.Text = "View or edit the notes attached to the current record"
        SuperToolTip19.Items.Add(ToolTipTitleItem19)
        SuperToolTip19.Items.Add(ToolTipItem19)
        Me.btnNotes.SuperTip = SuperToolTip19
        Me.btnNotes.TabIndex = 45
        Me.btnNotes.Text = "View or Edit Parts Notes"
        Me.btnEditLink.Location = New System.Drawing.Point(818, 147)
        Me.btnEditLink.Name = "btnEditLink"
        Me.btnEditLink.Size = New System.Drawing.Size(82, 22)
        Me.btnEditLink.StyleController = Me.LayoutControl2
        ToolTipTitleItem20.Text = "Edit Link"
        ToolTipItem20.LeftIndent = 6
        ToolTipItem20.Text = "Allows the editing of the link's path"
        SuperToolTip20.Items.Add(ToolTipTitleItem20)
        SuperToolTip20.Items.Add(ToolTipItem20)
        Me.btnEditLink.SuperTip = SuperToolTip20
        Me.btnEditLink.TabIndex = 44
        Me.btnEditLink.Text = "Edit Link"
        Me.btnSetImage.Location = New System.Drawing.Point(270, 358)
        Me.btnSetImage.Name = "btnSetImage"
        Me.btnSetImage.Size = New System.Drawing.Size(178, 22)
        Me.btnSetImage.StyleController = Me.LayoutControl2
        ToolTipTitleItem21.Text = "Set Image"
        ToolTipItem21.LeftIndent = 6
        ToolTipItem21.Text = "Insert or change the current image"
        SuperToolTip21.Items.Add(ToolTipTitleItem21)
        SuperToolTip21.Items.Add(ToolTipItem21)
        Me.btnSetImage.SuperTip = SuperToolTip21
        Me.btnSetImage.TabIndex = 39
        Me.btnSetImage.Text = "Set Image"
        Me.btnOpenPicture.Location = New System.Drawing.Point(270, 384)
        Me.btnOpenPicture.Name = "btnOpenPicture"
        Me.btnOpenPicture.Size = New System.Drawing.Size(178, 22)
        Me.btnOpenPicture.StyleController = Me.LayoutControl2
        ToolTipTitleItem22.Text = "Open - View Picture"
        ToolTipItem22.LeftIndent = 6
        ToolTipItem22.Text = "View the image in the default image program"
        SuperToolTip22.Items.Add(ToolTipTitleItem22)
        SuperToolTip22.Items.Add(ToolTipItem22)
        Me.btnOpenPicture.SuperTip = SuperToolTip22
        Me.btnOpenPicture.TabIndex = 40
        Me.btnOpenPicture.Text = "Open - View Picture"
        Me.picPicture.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.bsInventory, "Picture", True))
        Me.picPicture.Location = New System.Drawing.Point(79, 358)
        Me.picPicture.MenuManager = Me.RibbonControl1
        Me.picPicture.MinimumSize = New System.Drawing.Size(0, 85)
        Me.picPicture.Name = "picPicture"
        Me.picPicture.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Stretch
        Me.picPicture.Size = New System.Drawing.Size(119, 95)
        Me.picPicture.StyleController = Me.LayoutControl2
        Me.picPicture.TabIndex = 41
        Me.bsInventory.DataMember = "Inventory"
        Me.bsInventory.DataSource = Me.MCMainDataSet
        Me.btnSaveBarcode.Location = New System.Drawing.Point(887, 382)
        Me.btnSaveBarcode.Name = "btnSaveBarcode"
        Me.btnSaveBarcode.Size = New System.Drawing.Size(102, 22)
        Me.btnSaveBarcode.StyleController = Me.LayoutControl2
        ToolTipTitleItem23.Text = "Export Bar Code"
        ToolTipItem23.LeftIndent = 6
        ToolTipItem23.Text = "Export the bar code image"
        SuperToolTip23.Items.Add(ToolTipTitleItem23)
        SuperToolTip23.Items.Add(ToolTipItem23)
        Me.btnSaveBarcode.SuperTip = SuperToolTip23
        Me.btnSaveBarcode.TabIndex = 43
        Me.btnSaveBarcode.Text = "Export"
        Me.picBarCode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.picBarCode.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.bsInventory, "Barcode", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, New System.Drawing.Bitmap(1, 1)))
        Me.picBarCode.Image = CType(resources.GetObject("picBarCode.Image"), System.Drawing.Image)
        Me.picBarCode.InitialImage = CType(resources.GetObject("picBarCode.InitialImage"), System.Drawing.Image)
        Me.picBarCode.Location = New System.Drawing.Point(85, 358)
        Me.picBarCode.Name = "picBarCode"
        Me.picBarCode.Size = New System.Drawing.Size(545, 95)
        Me.picBarCode.TabIndex = 42
        Me.picBarCode.TabStop = False
        Me.btnRemoveActivity.Location = New System.Drawing.Point(699, 406)
        Me.btnRemoveActivity.Name = "btnRemoveActivity"
        Me.btnRemoveActivity.Size = New System.Drawing.Size(193, 22)
        Me.btnRemoveActivity.StyleController = Me.LayoutControl2
        ToolTipTitleItem24.Text = "Remove Activity Records"
        ToolTipItem24.LeftIndent = 6
        ToolTipItem24.Text = "Deletes the selected activity record"
        SuperToolTip24.Items.Add(ToolTipTitleItem24)
        SuperToolTip24.Items.Add(ToolTipItem24)
        Me.btnRemoveActivity.SuperTip = SuperToolTip24
        Me.btnRemoveActivity.TabIndex = 29
        Me.btnRemoveActivity.Text = "Remove Activity Record"
        Me.txtLastActivityDate.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParts_Move, "ActDate", True))
        Me.txtLastActivityDate.Location = New System.Drawing.Point(698, 358)
        Me.txtLastActivityDate.MenuManager = Me.RibbonControl1
        Me.txtLastActivityDate.Name = "txtLastActivityDate"
        Me.txtLastActivityDate.Properties.ReadOnly = True
        Me.txtLastActivityDate.Size = New System.Drawing.Size(194, 20)
        Me.txtLastActivityDate.StyleController = Me.LayoutControl2
        Me.txtLastActivityDate.TabIndex = 27
        Me.bsParts_Move.DataMember = "Parts_Move"
        Me.bsParts_Move.DataSource = Me.MCMainDataSet
        Me.btnInsertPartNo.Location = New System.Drawing.Point(671, 408)
        Me.btnInsertPartNo.Name = "btnInsertPartNo"
        Me.btnInsertPartNo.Size = New System.Drawing.Size(109, 22)
        Me.btnInsertPartNo.StyleController = Me.LayoutControl2
        ToolTipTitleItem1.Text = "Retreive Part Number"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Insest part number field in to the bar code text field"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnInsertPartNo.SuperTip = SuperToolTip1
        Me.btnInsertPartNo.TabIndex = 26
        Me.btnInsertPartNo.Text = "Retreive Reference"
        Me.gridMovement.DataSource = Me.bsParts_Move
        Me.gridMovement.Location = New System.Drawing.Point(120, 358)
        Me.gridMovement.MainView = Me.GridView3
        Me.gridMovement.MenuManager = Me.RibbonControl1
        Me.gridMovement.Name = "gridMovement"
        Me.gridMovement.Size = New System.Drawing.Size(379, 95)
        Me.gridMovement.TabIndex = 25
        Me.gridMovement.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMoveID, Me.colParentID2, Me.colActivityType1, Me.colDocumentID, Me.colUserName, Me.colQty1, Me.colAccount1, Me.colDate})
        Me.GridView3.GridControl = Me.gridMovement
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsBehavior.Editable = False
        Me.GridView3.OptionsCustomization.AllowGroup = False
        Me.GridView3.OptionsView.ShowGroupPanel = False
        Me.colMoveID.FieldName = "MoveID"
        Me.colMoveID.Name = "colMoveID"
        Me.colMoveID.OptionsColumn.AllowEdit = False
        Me.colParentID2.FieldName = "ParentID"
        Me.colParentID2.Name = "colParentID2"
        Me.colParentID2.OptionsColumn.AllowEdit = False
        Me.colActivityType1.FieldName = "ActivityType"
        Me.colActivityType1.Name = "colActivityType1"
        Me.colActivityType1.OptionsColumn.AllowEdit = False
        Me.colActivityType1.Visible = True
        Me.colActivityType1.VisibleIndex = 2
        Me.colActivityType1.Width = 1010
        Me.colDocumentID.FieldName = "DocumentID"
        Me.colDocumentID.Name = "colDocumentID"
        Me.colDocumentID.OptionsColumn.AllowEdit = False
        Me.colUserName.FieldName = "UserName"
        Me.colUserName.Name = "colUserName"
        Me.colUserName.OptionsColumn.AllowEdit = False
        Me.colQty1.FieldName = "Qty"
        Me.colQty1.Name = "colQty1"
        Me.colQty1.OptionsColumn.AllowEdit = False
        Me.colQty1.Visible = True
        Me.colQty1.VisibleIndex = 1
        Me.colQty1.Width = 280
        Me.colAccount1.FieldName = "Account"
        Me.colAccount1.Name = "colAccount1"
        Me.colAccount1.OptionsColumn.AllowEdit = False
        Me.colDate.Caption = "Date"
        Me.colDate.FieldName = "ActDate"
        Me.colDate.Name = "colDate"
        Me.colDate.OptionsColumn.AllowEdit = False
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 0
        Me.colDate.Width = 308
        Me.btnBarCodeDesigner.Location = New System.Drawing.Point(671, 382)
        Me.btnBarCodeDesigner.Name = "btnBarCodeDesigner"
        Me.btnBarCodeDesigner.Size = New System.Drawing.Size(109, 22)
        Me.btnBarCodeDesigner.StyleController = Me.LayoutControl2
        ToolTipTitleItem2.Text = "Open Code Designer"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Open the bar code designer"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnBarCodeDesigner.SuperTip = SuperToolTip2
        Me.btnBarCodeDesigner.TabIndex = 24
        Me.btnBarCodeDesigner.Text = "Barcode Designer"
        Me.txtBarcodeText.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "BarcodeText", True))
        Me.txtBarcodeText.Location = New System.Drawing.Point(766, 358)
        Me.txtBarcodeText.MenuManager = Me.RibbonControl1
        Me.txtBarcodeText.Name = "txtBarcodeText"
        Me.txtBarcodeText.Size = New System.Drawing.Size(116, 20)
        Me.txtBarcodeText.StyleController = Me.LayoutControl2
        Me.txtBarcodeText.TabIndex = 23
        Me.btnOpenLink.Location = New System.Drawing.Point(904, 147)
        Me.btnOpenLink.Name = "btnOpenLink"
        Me.btnOpenLink.Size = New System.Drawing.Size(85, 22)
        Me.btnOpenLink.StyleController = Me.LayoutControl2
        ToolTipTitleItem3.Text = "Open Link"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Opens the selected attachment"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnOpenLink.SuperTip = SuperToolTip3
        Me.btnOpenLink.TabIndex = 9
        Me.btnOpenLink.Text = "Open Link"
        Me.btnViewSubPart.Location = New System.Drawing.Point(425, 147)
        Me.btnViewSubPart.Name = "btnViewSubPart"
        Me.btnViewSubPart.Size = New System.Drawing.Size(66, 22)
        Me.btnViewSubPart.StyleController = Me.LayoutControl2
        ToolTipTitleItem4.Text = "Open Part"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Moves to selected subsitute part record"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnViewSubPart.SuperTip = SuperToolTip4
        Me.btnViewSubPart.TabIndex = 8
        Me.btnViewSubPart.Text = "Open Part"
        Me.dataAttachments.DataSource = Me.bsAttachments
        Me.dataAttachments.Location = New System.Drawing.Point(519, 147)
        Me.dataAttachments.Name = "dataAttachments"
        Me.dataAttachments.Size = New System.Drawing.Size(230, 19)
        Me.dataAttachments.StyleController = Me.LayoutControl2
        Me.dataAttachments.TabIndex = 7
        Me.dataAttachments.Text = "DataNavigator2"
        Me.dataSubs.DataSource = Me.bsParts_Subs
        Me.dataSubs.Location = New System.Drawing.Point(24, 147)
        Me.dataSubs.Name = "dataSubs"
        Me.dataSubs.Size = New System.Drawing.Size(248, 19)
        Me.dataSubs.StyleController = Me.LayoutControl2
        Me.dataSubs.TabIndex = 6
        Me.dataSubs.Text = "DataNavigator1"
        Me.bsParts_Subs.DataMember = "Parts_Subs"
        Me.bsParts_Subs.DataSource = Me.MCMainDataSet
        Me.gridSubstitutions.DataSource = Me.bsParts_Subs
        Me.gridSubstitutions.Location = New System.Drawing.Point(24, 43)
        Me.gridSubstitutions.MainView = Me.GridView1
        Me.gridSubstitutions.MaximumSize = New System.Drawing.Size(0, 100)
        Me.gridSubstitutions.MenuManager = Me.RibbonControl1
        Me.gridSubstitutions.Name = "gridSubstitutions"
        Me.gridSubstitutions.Size = New System.Drawing.Size(467, 100)
        Me.gridSubstitutions.TabIndex = 4
        Me.gridSubstitutions.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID1, Me.colParentID, Me.colSubID, Me.colDescription1, Me.colReference1})
        Me.GridView1.GridControl = Me.gridSubstitutions
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsBehavior.Editable = False
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.colUniqueID1.FieldName = "UniqueID"
        Me.colUniqueID1.Name = "colUniqueID1"
        Me.colParentID.FieldName = "PartCnt"
        Me.colParentID.Name = "colParentID"
        Me.colSubID.FieldName = "SubID"
        Me.colSubID.Name = "colSubID"
        Me.colDescription1.FieldName = "Description"
        Me.colDescription1.Name = "colDescription1"
        Me.colDescription1.Visible = True
        Me.colDescription1.VisibleIndex = 0
        Me.colDescription1.Width = 314
        Me.colReference1.Caption = "Reference"
        Me.colReference1.FieldName = "PartID"
        Me.colReference1.Name = "colReference1"
        Me.colReference1.Visible = True
        Me.colReference1.VisibleIndex = 1
        Me.colReference1.Width = 116
        Me.txtUser1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field1", True))
        Me.txtUser1.Location = New System.Drawing.Point(363, 216)
        Me.txtUser1.MenuManager = Me.RibbonControl1
        Me.txtUser1.Name = "txtUser1"
        Me.txtUser1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser1.Size = New System.Drawing.Size(246, 20)
        Me.txtUser1.StyleController = Me.LayoutControl2
        Me.txtUser1.TabIndex = 10
        Me.txtUser2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field2", True))
        Me.txtUser2.Location = New System.Drawing.Point(363, 240)
        Me.txtUser2.MenuManager = Me.RibbonControl1
        Me.txtUser2.Name = "txtUser2"
        Me.txtUser2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser2.Size = New System.Drawing.Size(246, 20)
        Me.txtUser2.StyleController = Me.LayoutControl2
        Me.txtUser2.TabIndex = 11
        Me.txtUser3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field3", True))
        Me.txtUser3.Location = New System.Drawing.Point(363, 264)
        Me.txtUser3.MenuManager = Me.RibbonControl1
        Me.txtUser3.Name = "txtUser3"
        Me.txtUser3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser3.Size = New System.Drawing.Size(246, 20)
        Me.txtUser3.StyleController = Me.LayoutControl2
        Me.txtUser3.TabIndex = 12
        Me.txtUser5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field5", True))
        Me.txtUser5.Location = New System.Drawing.Point(732, 216)
        Me.txtUser5.MenuManager = Me.RibbonControl1
        Me.txtUser5.Name = "txtUser5"
        Me.txtUser5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser5.Size = New System.Drawing.Size(257, 20)
        Me.txtUser5.StyleController = Me.LayoutControl2
        Me.txtUser5.TabIndex = 14
        Me.txtUser6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field6", True))
        Me.txtUser6.Location = New System.Drawing.Point(732, 240)
        Me.txtUser6.MenuManager = Me.RibbonControl1
        Me.txtUser6.Name = "txtUser6"
        Me.txtUser6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser6.Size = New System.Drawing.Size(257, 20)
        Me.txtUser6.StyleController = Me.LayoutControl2
        Me.txtUser6.TabIndex = 15
        Me.txtUser7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field7", True))
        Me.txtUser7.Location = New System.Drawing.Point(732, 264)
        Me.txtUser7.MenuManager = Me.RibbonControl1
        Me.txtUser7.Name = "txtUser7"
        Me.txtUser7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser7.Size = New System.Drawing.Size(257, 20)
        Me.txtUser7.StyleController = Me.LayoutControl2
        Me.txtUser7.TabIndex = 16
        Me.txtUser8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field8", True))
        Me.txtUser8.Location = New System.Drawing.Point(732, 288)
        Me.txtUser8.MenuManager = Me.RibbonControl1
        Me.txtUser8.Name = "txtUser8"
        Me.txtUser8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser8.Size = New System.Drawing.Size(257, 20)
        Me.txtUser8.StyleController = Me.LayoutControl2
        Me.txtUser8.TabIndex = 17
        Me.txtActivityType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParts_Move, "ActivityType", True))
        Me.txtActivityType.Location = New System.Drawing.Point(698, 382)
        Me.txtActivityType.MenuManager = Me.RibbonControl1
        Me.txtActivityType.Name = "txtActivityType"
        Me.txtActivityType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, False, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject2, "", Nothing, Nothing, True)})
        Me.txtActivityType.Properties.Items.AddRange(New Object() {"Normal Checkout", "Work Order Usage", "Issue Resolution", "Item Received", "Created"})
        Me.txtActivityType.Properties.ReadOnly = True
        Me.txtActivityType.Properties.ShowDropDown = DevExpress.XtraEditors.Controls.ShowDropDown.Never
        Me.txtActivityType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.txtActivityType.Size = New System.Drawing.Size(194, 20)
        Me.txtActivityType.StyleController = Me.LayoutControl2
        Me.txtActivityType.TabIndex = 28
        Me.LayoutControlGroup2.CustomizationFormText = "LayoutControlGroup2"
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupSubstitutions, Me.groupAttachments, Me.TabbedControlGroup1, Me.groupUserFields})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(1013, 477)
        Me.LayoutControlGroup2.Text = "LayoutControlGroup2"
        Me.LayoutControlGroup2.TextVisible = False
        Me.groupSubstitutions.CustomizationFormText = "Part Substitutions"
        Me.groupSubstitutions.ExpandButtonVisible = True
        Me.groupSubstitutions.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblPartSubs, Me.LayoutControlItem22, Me.LayoutControlItem24, Me.EmptySpaceItem10})
        Me.groupSubstitutions.Location = New System.Drawing.Point(0, 0)
        Me.groupSubstitutions.Name = "groupSubstitutions"
        Me.groupSubstitutions.Size = New System.Drawing.Size(495, 173)
        Me.groupSubstitutions.Text = "Part Substitutions"
        Me.lblPartSubs.Control = Me.gridSubstitutions
        Me.lblPartSubs.CustomizationFormText = "lblPartSubs"
        Me.lblPartSubs.Location = New System.Drawing.Point(0, 0)
        Me.lblPartSubs.Name = "lblPartSubs"
        Me.lblPartSubs.Size = New System.Drawing.Size(471, 104)
        Me.lblPartSubs.Text = "lblPartSubs"

    End Sub
End Class
