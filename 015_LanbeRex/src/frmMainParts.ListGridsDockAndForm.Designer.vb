Partial Class frmMainParts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentListGridsDockAndForm()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainParts))
        '
        'groupInventory
        '
        Me.groupInventory.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblInStockQty, Me.LayoutControlItem5, Me.EmptySpaceItem2, Me.EmptySpaceItem3, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem21, Me.EmptySpaceItem5, Me.lblUnitType, Me.lblItemsUnit, Me.lblUnitPrice, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.EmptySpaceItem33, Me.EmptySpaceItem6})
        Me.groupInventory.Location = New System.Drawing.Point(0, 0)
        Me.groupInventory.Name = "groupInventory"
        Me.groupInventory.Size = New System.Drawing.Size(486, 154)
        Me.groupInventory.Text = "Inventory Management"
        '
        'lblInStockQty
        '
        Me.lblInStockQty.Control = Me.txtInStockQty
        Me.lblInStockQty.CustomizationFormText = "Quantity In Stock"
        Me.lblInStockQty.Location = New System.Drawing.Point(0, 0)
        Me.lblInStockQty.Name = "lblInStockQty"
        Me.lblInStockQty.Size = New System.Drawing.Size(207, 24)
        Me.lblInStockQty.Text = "Quantity In Stock"
        Me.lblInStockQty.TextSize = New System.Drawing.Size(89, 13)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.txtReorderQty
        Me.LayoutControlItem5.CustomizationFormText = "Reorder Quantity"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(207, 24)
        Me.LayoutControlItem5.Text = "Reorder Quantity"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(89, 13)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(207, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(50, 10)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(207, 10)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(50, 88)
        Me.EmptySpaceItem3.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.txtMinLevel
        Me.LayoutControlItem3.CustomizationFormText = "Minimum Level"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(207, 24)
        Me.LayoutControlItem3.Text = "Minimum Level"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(89, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.txtMaxLevel
        Me.LayoutControlItem4.CustomizationFormText = "Maximum Level"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 72)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(207, 26)
        Me.LayoutControlItem4.Text = "Maximum Level"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(89, 13)
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.btnSelectUnit
        Me.LayoutControlItem21.CustomizationFormText = "LayoutControlItem21"
        Me.LayoutControlItem21.Location = New System.Drawing.Point(354, 24)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(132, 26)
        Me.LayoutControlItem21.Text = "LayoutControlItem21"
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem21.TextToControlDistance = 0
        Me.LayoutControlItem21.TextVisible = False
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.CustomizationFormText = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(257, 24)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(97, 26)
        Me.EmptySpaceItem5.Text = "EmptySpaceItem5"
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'lblItemsUnit
        '
        Me.lblItemsUnit.Control = Me.calcItemsUnit
        Me.lblItemsUnit.CustomizationFormText = "Items per Unit"
        Me.lblItemsUnit.Location = New System.Drawing.Point(257, 50)
        Me.lblItemsUnit.Name = "lblItemsUnit"
        Me.lblItemsUnit.Size = New System.Drawing.Size(229, 24)
        Me.lblItemsUnit.Text = "Items per Unit"
        Me.lblItemsUnit.TextSize = New System.Drawing.Size(89, 13)
        '
        'lblUnitPrice
        '
        Me.lblUnitPrice.Control = Me.calcUnitPrice
        Me.lblUnitPrice.CustomizationFormText = "Unit Price"
        Me.lblUnitPrice.Location = New System.Drawing.Point(257, 74)
        Me.lblUnitPrice.Name = "lblUnitPrice"
        Me.lblUnitPrice.Size = New System.Drawing.Size(229, 24)
        Me.lblUnitPrice.Text = "Unit Price"
        Me.lblUnitPrice.TextSize = New System.Drawing.Size(89, 13)
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.ckOnOrder
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 98)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(115, 26)
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnOrderInfo
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem8"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(115, 98)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(143, 26)
        Me.LayoutControlItem8.Text = "LayoutControlItem8"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextToControlDistance = 0
        Me.LayoutControlItem8.TextVisible = False
        '
        'EmptySpaceItem33
        '
        Me.EmptySpaceItem33.AllowHotTrack = False
        Me.EmptySpaceItem33.CustomizationFormText = "EmptySpaceItem33"
        Me.EmptySpaceItem33.Location = New System.Drawing.Point(0, 124)
        Me.EmptySpaceItem33.Name = "EmptySpaceItem33"
        Me.EmptySpaceItem33.Size = New System.Drawing.Size(486, 30)
        Me.EmptySpaceItem33.Text = "EmptySpaceItem33"
        Me.EmptySpaceItem33.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.CustomizationFormText = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(258, 98)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(228, 26)
        Me.EmptySpaceItem6.Text = "EmptySpaceItem6"
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup7
        '
        Me.LayoutControlGroup7.CustomizationFormText = "Specifications"
        Me.LayoutControlGroup7.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlGroup4})
        Me.LayoutControlGroup7.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup7.Name = "LayoutControlGroup7"
        Me.LayoutControlGroup7.Size = New System.Drawing.Size(486, 154)
        Me.LayoutControlGroup7.Text = "Specifications"
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.CustomizationFormText = "Specifications"
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(486, 154)
        Me.LayoutControlGroup4.Text = "Specifications"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.txtSpecs
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(462, 111)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlGroup8
        '
        Me.LayoutControlGroup8.CustomizationFormText = "Uses"
        Me.LayoutControlGroup8.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupUsedOn})
        Me.LayoutControlGroup8.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup8.Name = "LayoutControlGroup8"
        Me.LayoutControlGroup8.Size = New System.Drawing.Size(486, 154)
        Me.LayoutControlGroup8.Text = "Uses"
        '
        'groupUsedOn
        '
        Me.groupUsedOn.CustomizationFormText = "groupSpecs"
        Me.groupUsedOn.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem2})
        Me.groupUsedOn.Location = New System.Drawing.Point(0, 0)
        Me.groupUsedOn.Name = "groupUsedOn"
        Me.groupUsedOn.Size = New System.Drawing.Size(486, 154)
        Me.groupUsedOn.Text = "Uses"
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.txtUses
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(462, 111)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'tabOptions
        '
        Me.tabOptions.Controls.Add(Me.LayoutControl2)
        Me.tabOptions.Name = "tabOptions"
        Me.tabOptions.Size = New System.Drawing.Size(1013, 477)
        Me.tabOptions.Text = "Options"
        '
        'taSpecial
        '
        Me.taSpecial.ClearBeforeFill = True
        '
        'taPartsVendors
        '
        Me.taPartsVendors.ClearBeforeFill = True
        '
        'taPartsAssets
        '
        Me.taPartsAssets.ClearBeforeFill = True
        '
        'PictureEdit2
        '
        Me.PictureEdit2.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsInventory, "Barcode", True))
        Me.PictureEdit2.Location = New System.Drawing.Point(764, 619)
        Me.PictureEdit2.MenuManager = Me.RibbonControl1
        Me.PictureEdit2.Name = "PictureEdit2"
        Me.PictureEdit2.Size = New System.Drawing.Size(132, 17)
        Me.PictureEdit2.TabIndex = 9
        Me.PictureEdit2.Visible = False
        '
        'taParts_Costs
        '
        Me.taParts_Costs.ClearBeforeFill = True
        '
        'taParts_Move
        '
        Me.taParts_Move.ClearBeforeFill = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'taAttachments
        '
        Me.taAttachments.ClearBeforeFill = True
        '
        'taParts_Subs
        '
        Me.taParts_Subs.ClearBeforeFill = True
        '
        'taInventory
        '
        Me.taInventory.ClearBeforeFill = True
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.bsInventory
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView4
        Me.GridControl1.MenuManager = Me.RibbonControl1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1013, 441)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSelected, Me.colStorageAisle, Me.colReference, Me.colDescription, Me.colManufacturer, Me.colPartNo, Me.colPicture, Me.colLocation, Me.colStorageLocation, Me.colClassification, Me.colEquipmentName, Me.colEquipmentID, Me.colUses, Me.colSpecs, Me.colNotes, Me.colInStockQty, Me.colItemUnit, Me.colMaxLevel, Me.colMinLevel, Me.colReorderQty, Me.colOnOrder, Me.colDiscontinue, Me.colSellPrice, Me.colUnitPrice, Me.colUnitType, Me.colAccount, Me.colVendor, Me.colVendorID, Me.colBarcode, Me.colBarcodeText, Me.colLastActivity, Me.colLastPurchase, Me.colActivityType, Me.colUser1, Me.colUser2, Me.colUser3, Me.colUser4, Me.colUser5, Me.colUser6, Me.colUser7, Me.colUser8, Me.colTemp, Me.colStorageBin})
        Me.GridView4.GridControl = Me.GridControl1
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsBehavior.Editable = False
        Me.GridView4.OptionsView.ShowAutoFilterRow = True
        '
        'colSelected
        '
        Me.colSelected.Caption = "Selected"
        Me.colSelected.FieldName = "Selected"
        Me.colSelected.Name = "colSelected"
        '
        'colStorageAisle
        '
        Me.colStorageAisle.Caption = "Storage Aisle"
        Me.colStorageAisle.FieldName = "StorageAisle"
        Me.colStorageAisle.Name = "colStorageAisle"
        '
        'colReference
        '
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.Visible = True
        Me.colReference.VisibleIndex = 0
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 1
        '
        'colManufacturer
        '
        Me.colManufacturer.FieldName = "Manufacturer"
        Me.colManufacturer.Name = "colManufacturer"
        Me.colManufacturer.Visible = True
        Me.colManufacturer.VisibleIndex = 2
        '
        'colPartNo
        '
        Me.colPartNo.FieldName = "PartNo"
        Me.colPartNo.Name = "colPartNo"
        Me.colPartNo.Visible = True
        Me.colPartNo.VisibleIndex = 3
        '
        'colPicture
        '
        Me.colPicture.FieldName = "Picture"
        Me.colPicture.Name = "colPicture"
        '
        'colLocation
        '
        Me.colLocation.FieldName = "Location"
        Me.colLocation.Name = "colLocation"
        Me.colLocation.Visible = True
        Me.colLocation.VisibleIndex = 4
        '
        'colStorageLocation
        '
        Me.colStorageLocation.FieldName = "StorageLocation"
        Me.colStorageLocation.Name = "colStorageLocation"
        Me.colStorageLocation.Visible = True
        Me.colStorageLocation.VisibleIndex = 5
        '
        'colClassification
        '
        Me.colClassification.FieldName = "Classification"
        Me.colClassification.Name = "colClassification"
        Me.colClassification.Visible = True
        Me.colClassification.VisibleIndex = 6
        '
        'colEquipmentName
        '
        Me.colEquipmentName.FieldName = "EquipmentName"
        Me.colEquipmentName.Name = "colEquipmentName"
        Me.colEquipmentName.Visible = True
        Me.colEquipmentName.VisibleIndex = 7
        '
        'colEquipmentID
        '
        Me.colEquipmentID.FieldName = "EquipmentID"
        Me.colEquipmentID.Name = "colEquipmentID"
        '
        'colUses
        '
        Me.colUses.FieldName = "Uses"
        Me.colUses.Name = "colUses"
        '
        'colSpecs
        '
        Me.colSpecs.FieldName = "Specs"
        Me.colSpecs.Name = "colSpecs"
        '
        'colNotes
        '
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        '
        'colInStockQty
        '
        Me.colInStockQty.FieldName = "InStockQty"
        Me.colInStockQty.Name = "colInStockQty"
        '
        'colItemUnit
        '
        Me.colItemUnit.FieldName = "ItemUnit"
        Me.colItemUnit.Name = "colItemUnit"
        '
        'colMaxLevel
        '
        Me.colMaxLevel.FieldName = "MaxLevel"
        Me.colMaxLevel.Name = "colMaxLevel"
        '
        'colMinLevel
        '
        Me.colMinLevel.FieldName = "MinLevel"
        Me.colMinLevel.Name = "colMinLevel"
        '
        'colReorderQty
        '
        Me.colReorderQty.FieldName = "Reorder"
        Me.colReorderQty.Name = "colReorderQty"
        '
        'colOnOrder
        '
        Me.colOnOrder.FieldName = "OnOrder"
        Me.colOnOrder.Name = "colOnOrder"
        '
        'colDiscontinue
        '
        Me.colDiscontinue.FieldName = "Discontinue"
        Me.colDiscontinue.Name = "colDiscontinue"
        '
        'colSellPrice
        '
        Me.colSellPrice.FieldName = "SellPrice"
        Me.colSellPrice.Name = "colSellPrice"
        '
        'colUnitPrice
        '
        Me.colUnitPrice.FieldName = "UnitPrice"
        Me.colUnitPrice.Name = "colUnitPrice"
        '
        'colUnitType
        '
        Me.colUnitType.FieldName = "UnitType"
        Me.colUnitType.Name = "colUnitType"
        '
        'colAccount
        '
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        Me.colAccount.Visible = True
        Me.colAccount.VisibleIndex = 8
        '
        'colVendor
        '
        Me.colVendor.FieldName = "Vendor"
        Me.colVendor.Name = "colVendor"
        Me.colVendor.Visible = True
        Me.colVendor.VisibleIndex = 9
        '
        'colVendorID
        '
        Me.colVendorID.FieldName = "VendorID"
        Me.colVendorID.Name = "colVendorID"
        '
        'colBarcode
        '
        Me.colBarcode.FieldName = "Barcode"
        Me.colBarcode.Name = "colBarcode"
        '
        'colBarcodeText
        '
        Me.colBarcodeText.FieldName = "BarcodeText"
        Me.colBarcodeText.Name = "colBarcodeText"
        '
        'colLastActivity
        '
        Me.colLastActivity.FieldName = "LastActivity"
        Me.colLastActivity.Name = "colLastActivity"
        '
        'colLastPurchase
        '
        Me.colLastPurchase.FieldName = "LastPurchase"
        Me.colLastPurchase.Name = "colLastPurchase"
        '
        'colActivityType
        '
        Me.colActivityType.FieldName = "ActivityType"
        Me.colActivityType.Name = "colActivityType"
        '
        'colUser1
        '
        Me.colUser1.FieldName = "User1"
        Me.colUser1.Name = "colUser1"
        Me.colUser1.OptionsColumn.ShowInCustomizationForm = False
        '
        'colUser2
        '
        Me.colUser2.FieldName = "User2"
        Me.colUser2.Name = "colUser2"
        Me.colUser2.OptionsColumn.ShowInCustomizationForm = False
        '
        'colUser3
        '
        Me.colUser3.FieldName = "User3"
        Me.colUser3.Name = "colUser3"
        Me.colUser3.OptionsColumn.ShowInCustomizationForm = False
        '
        'colUser4
        '
        Me.colUser4.FieldName = "User4"
        Me.colUser4.Name = "colUser4"
        Me.colUser4.OptionsColumn.ShowInCustomizationForm = False
        '
        'colUser5
        '
        Me.colUser5.FieldName = "User5"
        Me.colUser5.Name = "colUser5"
        Me.colUser5.OptionsColumn.ShowInCustomizationForm = False
        '
        'colUser6
        '
        Me.colUser6.FieldName = "User6"
        Me.colUser6.Name = "colUser6"
        Me.colUser6.OptionsColumn.ShowInCustomizationForm = False
        '
        'colUser7
        '
        Me.colUser7.FieldName = "User7"
        Me.colUser7.Name = "colUser7"
        Me.colUser7.OptionsColumn.ShowInCustomizationForm = False
        '
        'colUser8
        '
        Me.colUser8.FieldName = "User8"
        Me.colUser8.Name = "colUser8"
        Me.colUser8.OptionsColumn.ShowInCustomizationForm = False
        '
        'colTemp
        '
        Me.colTemp.FieldName = "Temp"
        Me.colTemp.Name = "colTemp"
        Me.colTemp.OptionsColumn.ShowInCustomizationForm = False
        '
        'colStorageBin
        '
        Me.colStorageBin.Caption = "Bin No"
        Me.colStorageBin.FieldName = "StorageBin"
        Me.colStorageBin.Name = "colStorageBin"
        '
        'ckShowGrouping
        '
        Me.ckShowGrouping.EditValue = True
        Me.ckShowGrouping.Location = New System.Drawing.Point(434, 3)
        Me.ckShowGrouping.MenuManager = Me.RibbonControl1
        Me.ckShowGrouping.Name = "ckShowGrouping"
        Me.ckShowGrouping.Properties.Caption = "Show Grouping"
        Me.ckShowGrouping.Size = New System.Drawing.Size(107, 15)
        Me.ckShowGrouping.TabIndex = 7
        '
        'ckFilterRow
        '
        Me.ckFilterRow.EditValue = True
        Me.ckFilterRow.Location = New System.Drawing.Point(271, 3)
        Me.ckFilterRow.MenuManager = Me.RibbonControl1
        Me.ckFilterRow.Name = "ckFilterRow"
        Me.ckFilterRow.Properties.Caption = "Show Filter Row"
        Me.ckFilterRow.Size = New System.Drawing.Size(112, 15)
        Me.ckFilterRow.TabIndex = 6
        '
        'btnBarcode
        '
        Me.btnBarcode.ImageIndex = 10
        Me.btnBarcode.ImageList = Me.smallImages
        Me.btnBarcode.Location = New System.Drawing.Point(12, 3)
        Me.btnBarcode.Name = "btnBarcode"
        Me.btnBarcode.Size = New System.Drawing.Size(69, 20)
        Me.btnBarcode.TabIndex = 5
        Me.btnBarcode.Text = "Lookup"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.ckShowGrouping)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.ckFilterRow)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.btnBarcode)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.txtBarcodeFind)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1013, 477)
        Me.SplitContainerControl1.SplitterPosition = 30
        Me.SplitContainerControl1.TabIndex = 0
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'txtBarcodeFind
        '
        Me.txtBarcodeFind.Location = New System.Drawing.Point(87, 3)
        Me.txtBarcodeFind.MenuManager = Me.RibbonControl1
        Me.txtBarcodeFind.Name = "txtBarcodeFind"
        Me.txtBarcodeFind.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Left)})
        Me.txtBarcodeFind.Size = New System.Drawing.Size(142, 20)
        Me.txtBarcodeFind.TabIndex = 4
        '
        'TabLookup
        '
        Me.TabLookup.Controls.Add(Me.SplitContainerControl1)
        Me.TabLookup.Name = "TabLookup"
        Me.TabLookup.Size = New System.Drawing.Size(1013, 477)
        Me.TabLookup.Text = "Lookup"
        '
        'TabControl
        '
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Images = Me.smallImages
        Me.TabControl.Location = New System.Drawing.Point(240, 145)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedTabPage = Me.TabLookup
        Me.TabControl.Size = New System.Drawing.Size(1019, 505)
        Me.TabControl.TabIndex = 8
        Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabLookup, Me.tabDetails, Me.tabOptions, Me.tabPOHistory})
        '
        'tabDetails
        '
        Me.tabDetails.Controls.Add(Me.LayoutControl1)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Size = New System.Drawing.Size(1013, 477)
        Me.tabDetails.Text = "Details"
        '
        'tabPOHistory
        '
        Me.tabPOHistory.Controls.Add(Me.gridBuy)
        Me.tabPOHistory.Name = "tabPOHistory"
        Me.tabPOHistory.Size = New System.Drawing.Size(1013, 477)
        Me.tabPOHistory.Text = "Purchase History"
        '
        'gridBuy
        '
        Me.gridBuy.DataSource = Me.bsBuy
        Me.gridBuy.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridBuy.Location = New System.Drawing.Point(0, 0)
        Me.gridBuy.MainView = Me.GridView9
        Me.gridBuy.MenuManager = Me.RibbonControl1
        Me.gridBuy.Name = "gridBuy"
        Me.gridBuy.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.POLookUpEdit})
        Me.gridBuy.Size = New System.Drawing.Size(1013, 477)
        Me.gridBuy.TabIndex = 0
        Me.gridBuy.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView9})
        '
        'bsBuy
        '
        Me.bsBuy.DataMember = "POItems"
        Me.bsBuy.DataSource = Me.ZalroZaDataSet
        '
        'ZalroZaDataSet
        '
        Me.ZalroZaDataSet.DataSetName = "ZalroZaDataSet"
        Me.ZalroZaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView9
        '
        Me.GridView9.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colItemID, Me.colPO_ID, Me.colPartID, Me.colQty2, Me.colQtyReceived, Me.colUnitPrice1, Me.colCompleted, Me.colDescription4, Me.colAccount2, Me.colPODate, Me.colClientCnt, Me.colTaskCnt, Me.colPropCnt, Me.colCatCnt, Me.colUnitType1, Me.colPartNo1, Me.colPartRef, Me.colDateReceived, Me.colInvoiced, Me.colItemNo})
        Me.GridView9.GridControl = Me.gridBuy
        Me.GridView9.Name = "GridView9"
        Me.GridView9.OptionsView.ShowGroupPanel = False
        '
        'colItemID
        '
        Me.colItemID.FieldName = "ItemID"
        Me.colItemID.Name = "colItemID"
        Me.colItemID.OptionsColumn.AllowEdit = False
        '
        'colPO_ID
        '
        Me.colPO_ID.Caption = "PO Number"
        Me.colPO_ID.ColumnEdit = Me.POLookUpEdit
        Me.colPO_ID.FieldName = "PO_ID"
        Me.colPO_ID.Name = "colPO_ID"
        Me.colPO_ID.OptionsColumn.AllowEdit = False
        Me.colPO_ID.Visible = True
        Me.colPO_ID.VisibleIndex = 0
        '
        'POLookUpEdit
        '
        Me.POLookUpEdit.AutoHeight = False
        Me.POLookUpEdit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.POLookUpEdit.DataSource = Me.bsPurchase
        Me.POLookUpEdit.DisplayMember = "PONum"
        Me.POLookUpEdit.Name = "POLookUpEdit"
        Me.POLookUpEdit.NullText = " "
        Me.POLookUpEdit.ValueMember = "UniqueID"
        '
        'bsPurchase
        '
        Me.bsPurchase.DataMember = "Purchase"
        Me.bsPurchase.DataSource = Me.ZalroZaDataSet
        '
        'colPartID
        '
        Me.colPartID.FieldName = "PartID"
        Me.colPartID.Name = "colPartID"
        Me.colPartID.OptionsColumn.AllowEdit = False
        '
        'colQty2
        '
        Me.colQty2.FieldName = "Qty"
        Me.colQty2.Name = "colQty2"
        Me.colQty2.OptionsColumn.AllowEdit = False
        Me.colQty2.Visible = True
        Me.colQty2.VisibleIndex = 3
        '
        'colQtyReceived
        '
        Me.colQtyReceived.FieldName = "QtyReceived"
        Me.colQtyReceived.Name = "colQtyReceived"
        Me.colQtyReceived.OptionsColumn.AllowEdit = False
        Me.colQtyReceived.Visible = True
        Me.colQtyReceived.VisibleIndex = 4
        '
        'colUnitPrice1
        '
        Me.colUnitPrice1.FieldName = "UnitPrice"
        Me.colUnitPrice1.Name = "colUnitPrice1"
        Me.colUnitPrice1.OptionsColumn.AllowEdit = False
        Me.colUnitPrice1.Visible = True
        Me.colUnitPrice1.VisibleIndex = 6
        '
        'colCompleted
        '
        Me.colCompleted.FieldName = "Completed"
        Me.colCompleted.Name = "colCompleted"
        Me.colCompleted.OptionsColumn.AllowEdit = False
        Me.colCompleted.Visible = True
        Me.colCompleted.VisibleIndex = 5
        '
        'colDescription4
        '
        Me.colDescription4.FieldName = "Description"
        Me.colDescription4.Name = "colDescription4"
        Me.colDescription4.OptionsColumn.AllowEdit = False
        '
        'colAccount2
        '
        Me.colAccount2.FieldName = "Account"
        Me.colAccount2.Name = "colAccount2"
        Me.colAccount2.OptionsColumn.AllowEdit = False
        Me.colAccount2.Visible = True
        Me.colAccount2.VisibleIndex = 2
        '
        'colPODate
        '
        Me.colPODate.FieldName = "PODate"
        Me.colPODate.Name = "colPODate"
        Me.colPODate.OptionsColumn.AllowEdit = False
        Me.colPODate.Visible = True
        Me.colPODate.VisibleIndex = 1
        '
        'colClientCnt
        '
        Me.colClientCnt.FieldName = "ClientCnt"
        Me.colClientCnt.Name = "colClientCnt"
        Me.colClientCnt.OptionsColumn.AllowEdit = False
        '
        'colTaskCnt
        '
        Me.colTaskCnt.FieldName = "TaskCnt"
        Me.colTaskCnt.Name = "colTaskCnt"
        Me.colTaskCnt.OptionsColumn.AllowEdit = False
        '
        'colPropCnt
        '
        Me.colPropCnt.FieldName = "PropCnt"
        Me.colPropCnt.Name = "colPropCnt"
        Me.colPropCnt.OptionsColumn.AllowEdit = False
        '
        'colCatCnt
        '
        Me.colCatCnt.FieldName = "CatCnt"
        Me.colCatCnt.Name = "colCatCnt"
        Me.colCatCnt.OptionsColumn.AllowEdit = False
        '
        'colUnitType1
        '
        Me.colUnitType1.FieldName = "UnitType"
        Me.colUnitType1.Name = "colUnitType1"
        Me.colUnitType1.OptionsColumn.AllowEdit = False
        '
        'colPartNo1
        '
        Me.colPartNo1.FieldName = "PartNo"
        Me.colPartNo1.Name = "colPartNo1"
        Me.colPartNo1.OptionsColumn.AllowEdit = False
        '
        'colPartRef
        '
        Me.colPartRef.FieldName = "PartRef"
        Me.colPartRef.Name = "colPartRef"
        Me.colPartRef.OptionsColumn.AllowEdit = False
        '
        'colDateReceived
        '
        Me.colDateReceived.FieldName = "DateReceived"
        Me.colDateReceived.Name = "colDateReceived"
        Me.colDateReceived.OptionsColumn.AllowEdit = False
        Me.colDateReceived.Visible = True
        Me.colDateReceived.VisibleIndex = 7
        '
        'colInvoiced
        '
        Me.colInvoiced.FieldName = "Invoiced"
        Me.colInvoiced.Name = "colInvoiced"
        Me.colInvoiced.OptionsColumn.AllowEdit = False
        '
        'colItemNo
        '
        Me.colItemNo.FieldName = "ItemNo"
        Me.colItemNo.Name = "colItemNo"
        Me.colItemNo.OptionsColumn.AllowEdit = False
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
        Me.DockPanel1.ID = New System.Guid("1631bde7-f44d-4f2c-84ee-37cb57b86ef2")
        Me.DockPanel1.Location = New System.Drawing.Point(0, 145)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(240, 200)
        Me.DockPanel1.Size = New System.Drawing.Size(240, 505)
        Me.DockPanel1.Text = "Shortcuts"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.NavBarControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 25)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(232, 476)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.navGroupShortcuts
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.navGroupShortcuts})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.navCheckout, Me.navPrintPreview, Me.navReportWizard, Me.navDefaultFilter})
        Me.NavBarControl1.LargeImages = Me.largeImages
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 232
        Me.NavBarControl1.OptionsNavPane.ShowExpandButton = False
        Me.NavBarControl1.Size = New System.Drawing.Size(232, 476)
        Me.NavBarControl1.SmallImages = Me.shortcutImages
        Me.NavBarControl1.TabIndex = 1
        Me.NavBarControl1.Text = "NavBarControl1"
        '
        'navGroupShortcuts
        '
        Me.navGroupShortcuts.Caption = "Shortcuts"
        Me.navGroupShortcuts.Expanded = True
        Me.navGroupShortcuts.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.navCheckout), New DevExpress.XtraNavBar.NavBarItemLink(Me.navPrintPreview), New DevExpress.XtraNavBar.NavBarItemLink(Me.navReportWizard), New DevExpress.XtraNavBar.NavBarItemLink(Me.navDefaultFilter)})
        Me.navGroupShortcuts.LargeImageIndex = 40
        Me.navGroupShortcuts.Name = "navGroupShortcuts"
        '
        'navCheckout
        '
        Me.navCheckout.Caption = "Part Checkout"
        Me.navCheckout.Hint = "Check parts out of inventory"
        Me.navCheckout.Name = "navCheckout"
        Me.navCheckout.SmallImageIndex = 0
        '
        'navPrintPreview
        '
        Me.navPrintPreview.Caption = "Print Preview Current Item"
        Me.navPrintPreview.Hint = "Preview the current record"
        Me.navPrintPreview.Name = "navPrintPreview"
        Me.navPrintPreview.SmallImageIndex = 2
        '
        'navReportWizard
        '
        Me.navReportWizard.Caption = "Main Report Wizard"
        Me.navReportWizard.Hint = "Open the main report wizard"
        Me.navReportWizard.Name = "navReportWizard"
        Me.navReportWizard.SmallImageIndex = 3
        '
        'navDefaultFilter
        '
        Me.navDefaultFilter.Caption = "Default Filter (View All)"
        Me.navDefaultFilter.Hint = "Filters the database by default settings"
        Me.navDefaultFilter.Name = "navDefaultFilter"
        Me.navDefaultFilter.SmallImageIndex = 1
        '
        'shortcutImages
        '
        Me.shortcutImages.ImageStream = CType(resources.GetObject("shortcutImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.shortcutImages.TransparentColor = System.Drawing.Color.Transparent
        Me.shortcutImages.Images.SetKeyName(0, "Check out cart 24h.png")
        Me.shortcutImages.Images.SetKeyName(1, "Filter24h.png")
        Me.shortcutImages.Images.SetKeyName(2, "Preview_24x24h.png")
        Me.shortcutImages.Images.SetKeyName(3, "Report Wizard 24h.png")
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Office 2010 Blue"
        '
        'POCostsPopup
        '
        Me.POCostsPopup.ItemLinks.Add(Me.mnuDeleteRecord)
        Me.POCostsPopup.ItemLinks.Add(Me.mnuDeleteRange)
        Me.POCostsPopup.ItemLinks.Add(Me.mnuMoveDeleteRecord)
        Me.POCostsPopup.ItemLinks.Add(Me.mnuMoveDeleteRange)
        Me.POCostsPopup.Name = "POCostsPopup"
        Me.POCostsPopup.Ribbon = Me.RibbonControl1
        '
        'taPOItems
        '
        Me.taPOItems.ClearBeforeFill = True
        '
        'BuyPopup
        '
        Me.BuyPopup.ItemLinks.Add(Me.rbBuyGridPrint)
        Me.BuyPopup.ItemLinks.Add(Me.rbBuyGridSave)
        Me.BuyPopup.ItemLinks.Add(Me.rbBuyGridReset)
        Me.BuyPopup.Name = "BuyPopup"
        Me.BuyPopup.Ribbon = Me.RibbonControl1
        '
        'taPurchase
        '
        Me.taPurchase.ClearBeforeFill = True
        '
        'frmMainParts
        '
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.[False]
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1259, 682)
        Me.Controls.Add(Me.PictureEdit2)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMainParts"
        Me.Ribbon = Me.RibbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Parts and Inventory"
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsParts_Costs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.gridAttachments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAttachments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSpecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridSpecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picPicture.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBarCode, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLastActivityDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsParts_Move, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridMovement, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBarcodeText.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsParts_Subs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridSubstitutions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtActivityType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupSubstitutions, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPartSubs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
