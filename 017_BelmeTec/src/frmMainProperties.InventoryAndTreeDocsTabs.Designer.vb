Partial Class frmMainProperties

    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentInventoryAndTreeDocsTabs()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainProperties))
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        '
        'btnItemRoom
        '
        Me.btnItemRoom.Size = New System.Drawing.Size(52, 22)
        Me.btnItemRoom.StyleController = Me.LayoutControl3
        Me.btnItemRoom.TabIndex = 16
        Me.btnItemRoom.Text = "Manage"
        '
        'btnItemDescription
        '
        Me.btnItemDescription.Location = New System.Drawing.Point(295, 317)
        Me.btnItemDescription.Name = "btnItemDescription"
        Me.btnItemDescription.Size = New System.Drawing.Size(49, 22)
        Me.btnItemDescription.StyleController = Me.LayoutControl3
        Me.btnItemDescription.TabIndex = 15
        Me.btnItemDescription.Text = "Manage"
        '
        'dataInventory
        '
        Me.dataInventory.Location = New System.Drawing.Point(12, 263)
        Me.dataInventory.Name = "dataInventory"
        Me.dataInventory.ShowToolTips = True
        Me.dataInventory.Size = New System.Drawing.Size(361, 19)
        Me.dataInventory.StyleController = Me.LayoutControl3
        Me.dataInventory.TabIndex = 13
        Me.dataInventory.Text = "DataNavigator1"
        Me.dataInventory.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.End
        '
        'calcItemQty
        '
        Me.calcItemQty.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsInventory, "Qty", True))
        Me.calcItemQty.Location = New System.Drawing.Point(432, 395)
        Me.calcItemQty.MenuManager = Me.RibbonControl1
        Me.calcItemQty.Name = "calcItemQty"
        Me.calcItemQty.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcItemQty.Size = New System.Drawing.Size(117, 20)
        Me.calcItemQty.StyleController = Me.LayoutControl3
        Me.calcItemQty.TabIndex = 11
        '
        'bsInventory
        '
        Me.bsInventory.DataMember = "Prop_Inventory"
        Me.bsInventory.DataSource = Me.MCMainDataSet
        '
        'TextEdit1
        '
        Me.TextEdit1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "SerialNo", True))
        Me.TextEdit1.Location = New System.Drawing.Point(95, 367)
        Me.TextEdit1.MenuManager = Me.RibbonControl1
        Me.TextEdit1.Name = "TextEdit1"
        Me.TextEdit1.Size = New System.Drawing.Size(249, 20)
        Me.TextEdit1.StyleController = Me.LayoutControl3
        Me.TextEdit1.TabIndex = 9
        '
        'txtModel
        '
        Me.txtModel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Model", True))
        Me.txtModel.Location = New System.Drawing.Point(95, 343)
        Me.txtModel.MenuManager = Me.RibbonControl1
        Me.txtModel.Name = "txtModel"
        Me.txtModel.Size = New System.Drawing.Size(249, 20)
        Me.txtModel.StyleController = Me.LayoutControl3
        Me.txtModel.TabIndex = 7
        '
        'gridInventory
        '
        Me.gridInventory.DataSource = Me.bsInventory
        Me.gridInventory.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.gridInventory.Location = New System.Drawing.Point(12, 12)
        Me.gridInventory.MainView = Me.GridView4
        Me.gridInventory.MenuManager = Me.RibbonControl1
        Me.gridInventory.Name = "gridInventory"
        Me.gridInventory.Size = New System.Drawing.Size(989, 247)
        Me.gridInventory.TabIndex = 5
        Me.gridInventory.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID2, Me.colParentUID2, Me.colDescription2, Me.colClassification1, Me.colQty, Me.colManufacturer1, Me.colModel, Me.colSerialNo1, Me.colSupplierName, Me.colVendorUID, Me.colNotes2, Me.colItemPic, Me.colRoomArea})
        Me.GridView4.GridControl = Me.gridInventory
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsView.ShowAutoFilterRow = True
        '
        'colUniqueID2
        '
        Me.colUniqueID2.FieldName = "UniqueID"
        Me.colUniqueID2.Name = "colUniqueID2"
        Me.colUniqueID2.OptionsColumn.AllowEdit = False
        '
        'colParentUID2
        '
        Me.colParentUID2.FieldName = "ParentUID"
        Me.colParentUID2.Name = "colParentUID2"
        Me.colParentUID2.OptionsColumn.AllowEdit = False
        '
        'colDescription2
        '
        Me.colDescription2.FieldName = "Description"
        Me.colDescription2.Name = "colDescription2"
        Me.colDescription2.OptionsColumn.AllowEdit = False
        Me.colDescription2.Visible = True
        Me.colDescription2.VisibleIndex = 0
        '
        'colClassification1
        '
        Me.colClassification1.FieldName = "Classification"
        Me.colClassification1.Name = "colClassification1"
        Me.colClassification1.OptionsColumn.AllowEdit = False
        Me.colClassification1.Visible = True
        Me.colClassification1.VisibleIndex = 1
        '
        'colQty
        '
        Me.colQty.FieldName = "Qty"
        Me.colQty.Name = "colQty"
        Me.colQty.OptionsColumn.AllowEdit = False
        Me.colQty.Visible = True
        Me.colQty.VisibleIndex = 2
        '
        'colManufacturer1
        '
        Me.colManufacturer1.FieldName = "Manufacturer"
        Me.colManufacturer1.Name = "colManufacturer1"
        Me.colManufacturer1.OptionsColumn.AllowEdit = False
        Me.colManufacturer1.Visible = True
        Me.colManufacturer1.VisibleIndex = 3
        '
        'colModel
        '
        Me.colModel.FieldName = "Model"
        Me.colModel.Name = "colModel"
        Me.colModel.OptionsColumn.AllowEdit = False
        Me.colModel.Visible = True
        Me.colModel.VisibleIndex = 4
        '
        'colSerialNo1
        '
        Me.colSerialNo1.FieldName = "SerialNo"
        Me.colSerialNo1.Name = "colSerialNo1"
        Me.colSerialNo1.OptionsColumn.AllowEdit = False
        Me.colSerialNo1.Visible = True
        Me.colSerialNo1.VisibleIndex = 5
        '
        'colSupplierName
        '
        Me.colSupplierName.FieldName = "SupplierName"
        Me.colSupplierName.Name = "colSupplierName"
        Me.colSupplierName.OptionsColumn.AllowEdit = False
        Me.colSupplierName.Visible = True
        Me.colSupplierName.VisibleIndex = 6
        '
        'colVendorUID
        '
        Me.colVendorUID.FieldName = "VendorUID"
        Me.colVendorUID.Name = "colVendorUID"
        Me.colVendorUID.OptionsColumn.AllowEdit = False
        '
        'colNotes2
        '
        Me.colNotes2.FieldName = "Notes"
        Me.colNotes2.Name = "colNotes2"
        Me.colNotes2.OptionsColumn.AllowEdit = False
        '
        'colItemPic
        '
        Me.colItemPic.FieldName = "ItemPic"
        Me.colItemPic.Name = "colItemPic"
        Me.colItemPic.OptionsColumn.AllowEdit = False
        '
        'colRoomArea
        '
        Me.colRoomArea.FieldName = "RoomArea"
        Me.colRoomArea.Name = "colRoomArea"
        Me.colRoomArea.OptionsColumn.AllowEdit = False
        Me.colRoomArea.Visible = True
        Me.colRoomArea.VisibleIndex = 7
        '
        'txtItemNotes
        '
        Me.txtItemNotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Notes", True))
        Me.txtItemNotes.Location = New System.Drawing.Point(717, 333)
        Me.txtItemNotes.MenuManager = Me.RibbonControl1
        Me.txtItemNotes.Name = "txtItemNotes"
        Me.txtItemNotes.Size = New System.Drawing.Size(272, 82)
        Me.txtItemNotes.StyleController = Me.LayoutControl3
        Me.txtItemNotes.TabIndex = 12
        Me.txtItemNotes.UseOptimizedRendering = True
        '
        'cboItemDescription
        '
        Me.cboItemDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Description", True))
        Me.cboItemDescription.Location = New System.Drawing.Point(95, 317)
        Me.cboItemDescription.MenuManager = Me.RibbonControl1
        Me.cboItemDescription.Name = "cboItemDescription"
        Me.cboItemDescription.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboItemDescription.Size = New System.Drawing.Size(196, 20)
        Me.cboItemDescription.StyleController = Me.LayoutControl3
        Me.cboItemDescription.TabIndex = 4
        '
        'cboRoomArea
        '
        Me.cboRoomArea.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "RoomArea", True))
        Me.cboRoomArea.Location = New System.Drawing.Point(95, 391)
        Me.cboRoomArea.MenuManager = Me.RibbonControl1
        Me.cboRoomArea.Name = "cboRoomArea"
        Me.cboRoomArea.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboRoomArea.Size = New System.Drawing.Size(193, 20)
        Me.cboRoomArea.StyleController = Me.LayoutControl3
        Me.cboRoomArea.TabIndex = 14
        '
        'cboClassification
        '
        Me.cboClassification.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Classification", True))
        Me.cboClassification.Location = New System.Drawing.Point(432, 317)
        Me.cboClassification.MenuManager = Me.RibbonControl1
        Me.cboClassification.Name = "cboClassification"
        Me.cboClassification.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboClassification.Size = New System.Drawing.Size(214, 20)
        Me.cboClassification.StyleController = Me.LayoutControl3
        Me.cboClassification.TabIndex = 6
        '
        'cboManufacturer
        '
        Me.cboManufacturer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Manufacturer", True))
        Me.cboManufacturer.Location = New System.Drawing.Point(432, 343)
        Me.cboManufacturer.MenuManager = Me.RibbonControl1
        Me.cboManufacturer.Name = "cboManufacturer"
        Me.cboManufacturer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboManufacturer.Size = New System.Drawing.Size(214, 20)
        Me.cboManufacturer.StyleController = Me.LayoutControl3
        Me.cboManufacturer.TabIndex = 8
        '
        'cboSupplierName
        '
        Me.cboSupplierName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "SupplierName", True))
        Me.cboSupplierName.Location = New System.Drawing.Point(432, 369)
        Me.cboSupplierName.MenuManager = Me.RibbonControl1
        Me.cboSupplierName.Name = "cboSupplierName"
        Me.cboSupplierName.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSupplierName.Size = New System.Drawing.Size(216, 20)
        Me.cboSupplierName.StyleController = Me.LayoutControl3
        Me.cboSupplierName.TabIndex = 10
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "LayoutControlGroup3"
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.grpInventoryDetails, Me.lblGrdInventory, Me.LayoutControlItem2})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(1013, 439)
        Me.LayoutControlGroup3.Text = "LayoutControlGroup3"
        Me.LayoutControlGroup3.TextVisible = False
        '
        'grpInventoryDetails
        '
        Me.grpInventoryDetails.CustomizationFormText = "Inventory Details"
        Me.grpInventoryDetails.ExpandButtonVisible = True
        Me.grpInventoryDetails.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblItemDescription, Me.lblItemClassification, Me.lblItemModel, Me.lblItemManufacturer, Me.lblSerialNo, Me.lblVendor, Me.EmptySpaceItem2, Me.lblItemNotes, Me.lblRoomArea, Me.lblItemQty, Me.EmptySpaceItem3, Me.EmptySpaceItem4, Me.LayoutControlItem5, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem9})
        Me.grpInventoryDetails.Location = New System.Drawing.Point(0, 274)
        Me.grpInventoryDetails.Name = "grpInventoryDetails"
        Me.grpInventoryDetails.Size = New System.Drawing.Size(993, 145)
        Me.grpInventoryDetails.Text = "Inventory Details"
        '
        'lblItemDescription
        '
        Me.lblItemDescription.Control = Me.cboItemDescription
        Me.lblItemDescription.CustomizationFormText = "Description"
        Me.lblItemDescription.Location = New System.Drawing.Point(0, 0)
        Me.lblItemDescription.Name = "lblItemDescription"
        Me.lblItemDescription.Size = New System.Drawing.Size(271, 26)
        Me.lblItemDescription.Text = "Description"
        Me.lblItemDescription.TextSize = New System.Drawing.Size(68, 13)
        '
        'lblItemClassification
        '
        Me.lblItemClassification.Control = Me.cboClassification
        Me.lblItemClassification.CustomizationFormText = "Classification"
        Me.lblItemClassification.Location = New System.Drawing.Point(337, 0)
        Me.lblItemClassification.Name = "lblItemClassification"
        Me.lblItemClassification.Size = New System.Drawing.Size(289, 26)
        Me.lblItemClassification.Text = "Classification"
        Me.lblItemClassification.TextSize = New System.Drawing.Size(68, 13)
        '
        'lblItemModel
        '
        Me.lblItemModel.Control = Me.txtModel
        Me.lblItemModel.CustomizationFormText = "Model"
        Me.lblItemModel.Location = New System.Drawing.Point(0, 26)
        Me.lblItemModel.Name = "lblItemModel"
        Me.lblItemModel.Size = New System.Drawing.Size(324, 24)
        Me.lblItemModel.Text = "Model"
        Me.lblItemModel.TextSize = New System.Drawing.Size(68, 13)
        '
        'lblItemManufacturer
        '
        Me.lblItemManufacturer.Control = Me.cboManufacturer
        Me.lblItemManufacturer.CustomizationFormText = "Manufacturer"
        Me.lblItemManufacturer.Location = New System.Drawing.Point(337, 26)
        Me.lblItemManufacturer.Name = "lblItemManufacturer"
        Me.lblItemManufacturer.Size = New System.Drawing.Size(289, 26)
        Me.lblItemManufacturer.Text = "Manufacturer"
        Me.lblItemManufacturer.TextSize = New System.Drawing.Size(68, 13)
        '
        'lblSerialNo
        '
        Me.lblSerialNo.Control = Me.TextEdit1
        Me.lblSerialNo.CustomizationFormText = "Serial No"
        Me.lblSerialNo.Location = New System.Drawing.Point(0, 50)
        Me.lblSerialNo.Name = "lblSerialNo"
        Me.lblSerialNo.Size = New System.Drawing.Size(324, 24)
        Me.lblSerialNo.Text = "Serial No"
        Me.lblSerialNo.TextSize = New System.Drawing.Size(68, 13)
        '
        'lblVendor
        '
        Me.lblVendor.Control = Me.cboSupplierName
        Me.lblVendor.CustomizationFormText = "Supplier Name"
        Me.lblVendor.Location = New System.Drawing.Point(337, 52)
        Me.lblVendor.Name = "lblVendor"
        Me.lblVendor.Size = New System.Drawing.Size(291, 26)
        Me.lblVendor.Text = "Supplier Name"
        Me.lblVendor.TextSize = New System.Drawing.Size(68, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(324, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(13, 102)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'lblItemNotes
        '
        Me.lblItemNotes.Control = Me.txtItemNotes
        Me.lblItemNotes.CustomizationFormText = "Notes"
        Me.lblItemNotes.Location = New System.Drawing.Point(693, 0)
        Me.lblItemNotes.Name = "lblItemNotes"
        Me.lblItemNotes.Size = New System.Drawing.Size(276, 102)
        Me.lblItemNotes.Text = "Notes"
        Me.lblItemNotes.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblItemNotes.TextSize = New System.Drawing.Size(68, 13)
        '
        'lblRoomArea
        '
        Me.lblRoomArea.Control = Me.cboRoomArea
        Me.lblRoomArea.CustomizationFormText = "Room/Area"
        Me.lblRoomArea.Location = New System.Drawing.Point(0, 74)
        Me.lblRoomArea.Name = "lblRoomArea"
        Me.lblRoomArea.Size = New System.Drawing.Size(268, 28)
        Me.lblRoomArea.Text = "Room/Area"
        Me.lblRoomArea.TextSize = New System.Drawing.Size(68, 13)
        '
        'lblItemQty
        '
        Me.lblItemQty.Control = Me.calcItemQty
        Me.lblItemQty.CustomizationFormText = "Quantity"
        Me.lblItemQty.Location = New System.Drawing.Point(337, 78)
        Me.lblItemQty.Name = "lblItemQty"
        Me.lblItemQty.Size = New System.Drawing.Size(192, 24)
        Me.lblItemQty.Text = "Quantity"
        Me.lblItemQty.TextSize = New System.Drawing.Size(68, 13)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(529, 78)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(152, 24)
        Me.EmptySpaceItem3.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(681, 0)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(12, 102)
        Me.EmptySpaceItem4.Text = "EmptySpaceItem4"
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnItemDescription
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(271, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(53, 26)
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btnItemRoom
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(268, 74)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(56, 28)
        Me.LayoutControlItem6.Text = "LayoutControlItem6"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextToControlDistance = 0
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btnItemClass
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(626, 0)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(55, 26)
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnItemMaker
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem8"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(626, 26)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(55, 26)
        Me.LayoutControlItem8.Text = "LayoutControlItem8"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextToControlDistance = 0
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.btnSupplierName
        Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(628, 52)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(53, 26)
        Me.LayoutControlItem9.Text = "LayoutControlItem9"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextToControlDistance = 0
        Me.LayoutControlItem9.TextVisible = False
        '
        'lblGrdInventory
        '
        Me.lblGrdInventory.Control = Me.gridInventory
        Me.lblGrdInventory.CustomizationFormText = "lblGrdInventory"
        Me.lblGrdInventory.Location = New System.Drawing.Point(0, 0)
        Me.lblGrdInventory.Name = "lblGrdInventory"
        Me.lblGrdInventory.Size = New System.Drawing.Size(993, 251)
        Me.lblGrdInventory.Text = "lblGrdInventory"
        Me.lblGrdInventory.TextSize = New System.Drawing.Size(0, 0)
        Me.lblGrdInventory.TextToControlDistance = 0
        Me.lblGrdInventory.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.dataInventory
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 251)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(993, 23)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'tabTreeDocs
        '
        Me.tabTreeDocs.Controls.Add(Me.SplitContainerControl1)
        Me.tabTreeDocs.Name = "tabTreeDocs"
        Me.tabTreeDocs.Size = New System.Drawing.Size(1013, 439)
        Me.tabTreeDocs.Text = "Tree Records"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.grpTreeView)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.grpTreeDocs)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1013, 439)
        Me.SplitContainerControl1.SplitterPosition = 345
        Me.SplitContainerControl1.TabIndex = 0
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'grpTreeView
        '
        Me.grpTreeView.Controls.Add(Me.btnAddTopNode)
        Me.grpTreeView.Controls.Add(Me.TreeView1)
        Me.grpTreeView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpTreeView.Location = New System.Drawing.Point(0, 0)
        Me.grpTreeView.Name = "grpTreeView"
        Me.grpTreeView.Size = New System.Drawing.Size(345, 439)
        Me.grpTreeView.TabIndex = 0
        Me.grpTreeView.Text = "Groups (Right click tree for options)"
        '
        'btnAddTopNode
        '
        Me.btnAddTopNode.Location = New System.Drawing.Point(251, 1)
        Me.btnAddTopNode.Name = "btnAddTopNode"
        Me.btnAddTopNode.Size = New System.Drawing.Size(75, 18)
        ToolTipTitleItem5.Text = "Add Folder"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Creates a new folder in the Tree Record's tree"
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.btnAddTopNode.SuperTip = SuperToolTip5
        Me.btnAddTopNode.TabIndex = 1
        Me.btnAddTopNode.Text = "Add Folder"
        '
        'TreeView1
        '
        Me.TreeView1.AllowDrop = True
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.ImageIndex = 0
        Me.TreeView1.ImageList = Me.imagesTree
        Me.TreeView1.Location = New System.Drawing.Point(2, 21)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.SelectedImageIndex = 0
        Me.TreeView1.Size = New System.Drawing.Size(341, 416)
        Me.TreeView1.TabIndex = 0
        '
        'imagesTree
        '
        Me.imagesTree.ImageStream = CType(resources.GetObject("imagesTree.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.imagesTree.TransparentColor = System.Drawing.Color.Transparent
        Me.imagesTree.Images.SetKeyName(0, "FolderClosed16.png")
        Me.imagesTree.Images.SetKeyName(1, "FolderOpened16.png")
        Me.imagesTree.Images.SetKeyName(2, "DocumentParts.png")
        Me.imagesTree.Images.SetKeyName(3, "ArrowRight16.png")
        '
        'grpTreeDocs
        '
        Me.grpTreeDocs.Controls.Add(Me.btnInsertVendor)
        Me.grpTreeDocs.Controls.Add(Me.btnTreeDetails)
        Me.grpTreeDocs.Controls.Add(Me.btnPrintTreeDoc)
        Me.grpTreeDocs.Controls.Add(Me.grpTreeDetails)
        Me.grpTreeDocs.Controls.Add(Me.btnOpenLink)
        Me.grpTreeDocs.Controls.Add(Me.txtLinkedDoc)
        Me.grpTreeDocs.Controls.Add(Me.LabelControl1)
        Me.grpTreeDocs.Controls.Add(Me.txtTreeDocDescription)
        Me.grpTreeDocs.Controls.Add(Me.lblDocDescription)
        Me.grpTreeDocs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grpTreeDocs.Location = New System.Drawing.Point(0, 0)
        Me.grpTreeDocs.Name = "grpTreeDocs"
        Me.grpTreeDocs.Size = New System.Drawing.Size(662, 439)
        Me.grpTreeDocs.TabIndex = 0
        Me.grpTreeDocs.Text = "Document Details"
        '
        'btnInsertVendor
        '
        Me.btnInsertVendor.Enabled = False
        Me.btnInsertVendor.Location = New System.Drawing.Point(446, 409)
        Me.btnInsertVendor.Name = "btnInsertVendor"
        Me.btnInsertVendor.Size = New System.Drawing.Size(86, 23)
        Me.btnInsertVendor.TabIndex = 8
        Me.btnInsertVendor.Text = "Insert Vendor"
        '
        'btnTreeDetails
        '
        Me.btnTreeDetails.Enabled = False
        Me.btnTreeDetails.Location = New System.Drawing.Point(38, 407)
        Me.btnTreeDetails.Name = "btnTreeDetails"
        Me.btnTreeDetails.Size = New System.Drawing.Size(88, 23)
        Me.btnTreeDetails.TabIndex = 7
        Me.btnTreeDetails.Text = "Edit Details"
        '
        'btnPrintTreeDoc
        '
        Me.btnPrintTreeDoc.Enabled = False
        Me.btnPrintTreeDoc.Location = New System.Drawing.Point(40, 136)
        Me.btnPrintTreeDoc.Name = "btnPrintTreeDoc"
        Me.btnPrintTreeDoc.Size = New System.Drawing.Size(115, 22)
        Me.btnPrintTreeDoc.TabIndex = 6
        Me.btnPrintTreeDoc.Text = "Print Document"
        '
        'grpTreeDetails
        '
        Me.grpTreeDetails.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.grpTreeDetails.Controls.Add(Me.txtTreeDetails)
        Me.grpTreeDetails.Location = New System.Drawing.Point(38, 187)
        Me.grpTreeDetails.Name = "grpTreeDetails"
        Me.grpTreeDetails.Size = New System.Drawing.Size(496, 216)
        Me.grpTreeDetails.TabIndex = 5
        Me.grpTreeDetails.Text = "Details"
        '
        'txtTreeDetails
        '
        Me.txtTreeDetails.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTreeDocs, "MainDoc", True))
        Me.txtTreeDetails.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTreeDetails.Enabled = False
        Me.txtTreeDetails.Location = New System.Drawing.Point(2, 21)
        Me.txtTreeDetails.MenuManager = Me.RibbonControl1
        Me.txtTreeDetails.Name = "txtTreeDetails"
        Me.txtTreeDetails.Size = New System.Drawing.Size(492, 193)
        Me.txtTreeDetails.TabIndex = 0
        Me.txtTreeDetails.UseOptimizedRendering = True
        '
        'btnOpenLink
        '
        Me.btnOpenLink.Enabled = False
        Me.btnOpenLink.Location = New System.Drawing.Point(417, 136)
        Me.btnOpenLink.Name = "btnOpenLink"
        Me.btnOpenLink.Size = New System.Drawing.Size(115, 22)
        ToolTipTitleItem6.Text = "Open Links"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Opens the linked document"
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.btnOpenLink.SuperTip = SuperToolTip6
        Me.btnOpenLink.TabIndex = 4
        Me.btnOpenLink.Text = "Open Link"
        '
        'txtLinkedDoc
        '
        Me.txtLinkedDoc.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTreeDocs, "Link", True))
        Me.txtLinkedDoc.Location = New System.Drawing.Point(202, 97)
        Me.txtLinkedDoc.MenuManager = Me.RibbonControl1
        Me.txtLinkedDoc.Name = "txtLinkedDoc"
        Me.txtLinkedDoc.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtLinkedDoc.Size = New System.Drawing.Size(331, 20)
        Me.txtLinkedDoc.TabIndex = 3
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(38, 102)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl1.TabIndex = 2
        Me.LabelControl1.Text = "External Link:"
        '
        'txtTreeDocDescription
        '
        Me.txtTreeDocDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTreeDocs, "Description", True))
        Me.txtTreeDocDescription.Location = New System.Drawing.Point(201, 45)
        Me.txtTreeDocDescription.MenuManager = Me.RibbonControl1
        Me.txtTreeDocDescription.Name = "txtTreeDocDescription"
        Me.txtTreeDocDescription.Size = New System.Drawing.Size(333, 20)
        Me.txtTreeDocDescription.TabIndex = 1
        '
        'lblDocDescription
        '
        Me.lblDocDescription.Location = New System.Drawing.Point(38, 52)
        Me.lblDocDescription.Name = "lblDocDescription"
        Me.lblDocDescription.Size = New System.Drawing.Size(108, 13)
        Me.lblDocDescription.TabIndex = 0
        Me.lblDocDescription.Text = "Document Description:"
        '
        'PopupTreeMenu
        '
        Me.PopupTreeMenu.ItemLinks.Add(Me.rbAddRootFolder)
        Me.PopupTreeMenu.ItemLinks.Add(Me.rbAddSubFolder)
        Me.PopupTreeMenu.ItemLinks.Add(Me.rbAddNewDoc)
        Me.PopupTreeMenu.ItemLinks.Add(Me.rbDeleteDocument, True)
        Me.PopupTreeMenu.ItemLinks.Add(Me.rbDeleteFolder)
        Me.PopupTreeMenu.ItemLinks.Add(Me.rbRefresh, True)
        Me.PopupTreeMenu.ItemLinks.Add(Me.rbRenameFolder)
        Me.PopupTreeMenu.Name = "PopupTreeMenu"
        Me.PopupTreeMenu.Ribbon = Me.RibbonControl1
        '
        'OpenDialog
        '
        Me.OpenDialog.FileName = "OpenFileDialog1"
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel1})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.DockPanel1.ID = New System.Guid("c843c4ed-c20f-4907-89cf-d50d3f7c5fa6")
        Me.DockPanel1.Location = New System.Drawing.Point(0, 145)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(240, 200)
        Me.DockPanel1.Size = New System.Drawing.Size(240, 467)
        Me.DockPanel1.Text = "Shortcuts"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.NavBarControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 25)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(232, 438)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navMainGroup
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navMainGroup})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.nbPreviewRecord, Me.nbNotes})
        Me.NavBarControl1.LargeImages = Me.imagesLarge
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 232
        Me.NavBarControl1.Size = New System.Drawing.Size(232, 438)
        Me.NavBarControl1.SmallImages = Me.imagesMed
        Me.NavBarControl1.TabIndex = 0
        Me.NavBarControl1.Text = "NavBarControl1"
        '
        'navMainGroup
        '
        Me.navMainGroup.Caption = "Properties Database"
        Me.navMainGroup.Expanded = True
    End Sub


End Class
