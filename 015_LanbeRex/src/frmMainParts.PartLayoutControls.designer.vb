Imports DevExpress.XtraEditors
Partial Class frmMainParts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPartLayoutControls()
        Dim ToolTipTitleItem45 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem45 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip45 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem46 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem46 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip46 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem47 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem47 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip47 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem48 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem48 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip48 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem49 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem49 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip49 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem50 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem50 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip50 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem51 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem51 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip51 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem52 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem52 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip52 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem53 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem53 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip53 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Me.EmptySpaceItem26.Text = "EmptySpaceItem26"
        Me.EmptySpaceItem26.TextSize = New System.Drawing.Size(0, 0)
        Me.lblUser7.Control = Me.txtUser7
        Me.lblUser7.CustomizationFormText = "User Field 7"
        Me.lblUser7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title7", True))
        Me.lblUser7.Location = New System.Drawing.Point(613, 48)
        Me.lblUser7.Name = "lblUser7"
        Me.lblUser7.Size = New System.Drawing.Size(356, 24)
        Me.lblUser7.Text = "User Field 7"
        Me.lblUser7.TextSize = New System.Drawing.Size(92, 13)
        Me.lblUser8.Control = Me.txtUser8
        Me.lblUser8.CustomizationFormText = "User Field 8"
        Me.lblUser8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title8", True))
        Me.lblUser8.Location = New System.Drawing.Point(613, 72)
        Me.lblUser8.Name = "lblUser8"
        Me.lblUser8.Size = New System.Drawing.Size(356, 24)
        Me.lblUser8.Text = "User Field 8"
        Me.lblUser8.TextSize = New System.Drawing.Size(92, 13)
        Me.LayoutControlItem50.Control = Me.gridSpecial
        Me.LayoutControlItem50.CustomizationFormText = "LayoutControlItem50"
        Me.LayoutControlItem50.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem50.Name = "LayoutControlItem50"
        Me.LayoutControlItem50.Size = New System.Drawing.Size(226, 73)
        Me.LayoutControlItem50.Text = "LayoutControlItem50"
        Me.LayoutControlItem50.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem50.TextToControlDistance = 0
        Me.LayoutControlItem50.TextVisible = False
        Me.LayoutControlItem44.Control = Me.dataSpecial
        Me.LayoutControlItem44.CustomizationFormText = "LayoutControlItem44"
        Me.LayoutControlItem44.Location = New System.Drawing.Point(0, 73)
        Me.LayoutControlItem44.Name = "LayoutControlItem44"
        Me.LayoutControlItem44.Size = New System.Drawing.Size(226, 23)
        Me.LayoutControlItem44.Text = "LayoutControlItem44"
        Me.LayoutControlItem44.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem44.TextToControlDistance = 0
        Me.LayoutControlItem44.TextVisible = False
        Me.lblUser4.Control = Me.txtUser4
        Me.lblUser4.CustomizationFormText = "User Field 4"
        Me.lblUser4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title4", True))
        Me.lblUser4.Location = New System.Drawing.Point(244, 72)
        Me.lblUser4.Name = "lblUser4"
        Me.lblUser4.Size = New System.Drawing.Size(345, 24)
        Me.lblUser4.Text = "User Field 4"
        Me.lblUser4.TextSize = New System.Drawing.Size(92, 13)
        Me.EmptySpaceItem32.AllowHotTrack = False
        Me.EmptySpaceItem32.CustomizationFormText = "EmptySpaceItem32"
        Me.EmptySpaceItem32.Location = New System.Drawing.Point(226, 0)
        Me.EmptySpaceItem32.Name = "EmptySpaceItem32"
        Me.EmptySpaceItem32.Size = New System.Drawing.Size(18, 96)
        Me.EmptySpaceItem32.Text = "EmptySpaceItem32"
        Me.EmptySpaceItem32.TextSize = New System.Drawing.Size(0, 0)
        Me.lblUnitType.Control = Me.cboUnitType
        Me.lblUnitType.CustomizationFormText = "Unit Type"
        Me.lblUnitType.Location = New System.Drawing.Point(257, 0)
        Me.lblUnitType.Name = "lblUnitType"
        Me.lblUnitType.Size = New System.Drawing.Size(229, 24)
        Me.lblUnitType.Text = "Unit Type"
        Me.lblUnitType.TextSize = New System.Drawing.Size(89, 13)
        '
        'cboUnitType
        '
        Me.cboUnitType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "UnitType", True))
        Me.cboUnitType.Location = New System.Drawing.Point(373, 303)
        Me.cboUnitType.MenuManager = Me.RibbonControl1
        Me.cboUnitType.Name = "cboUnitType"
        Me.cboUnitType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboUnitType.Size = New System.Drawing.Size(133, 20)
        Me.cboUnitType.StyleController = Me.LayoutControl1
        Me.cboUnitType.TabIndex = 49
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.btnOrderInfo)
        Me.LayoutControl1.Controls.Add(Me.ckOnOrder)
        Me.LayoutControl1.Controls.Add(Me.calcUnitPrice)
        Me.LayoutControl1.Controls.Add(Me.calcItemsUnit)
        Me.LayoutControl1.Controls.Add(Me.cboUnitType)
        Me.LayoutControl1.Controls.Add(Me.ckSelected)
        Me.LayoutControl1.Controls.Add(Me.calcComparePrice)
        Me.LayoutControl1.Controls.Add(Me.DateEdit1)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.txtStorageBin)
        Me.LayoutControl1.Controls.Add(Me.txtStorageAisle)
        Me.LayoutControl1.Controls.Add(Me.dataVendors)
        Me.LayoutControl1.Controls.Add(Me.dataAssets)
        Me.LayoutControl1.Controls.Add(Me.gridVendors)
        Me.LayoutControl1.Controls.Add(Me.btnSelectUnit)
        Me.LayoutControl1.Controls.Add(Me.btnAsset)
        Me.LayoutControl1.Controls.Add(Me.btnVendor)
        Me.LayoutControl1.Controls.Add(Me.gridAssets)
        Me.LayoutControl1.Controls.Add(Me.btnClassification)
        Me.LayoutControl1.Controls.Add(Me.btnAccount)
        Me.LayoutControl1.Controls.Add(Me.btnStorage)
        Me.LayoutControl1.Controls.Add(Me.btnCheckReference)
        Me.LayoutControl1.Controls.Add(Me.ckDiscontinued)
        Me.LayoutControl1.Controls.Add(Me.txtUses)
        Me.LayoutControl1.Controls.Add(Me.btnSelectMfg)
        Me.LayoutControl1.Controls.Add(Me.btnLocation)
        Me.LayoutControl1.Controls.Add(Me.ckAutoReference)
        Me.LayoutControl1.Controls.Add(Me.txtSpecs)
        Me.LayoutControl1.Controls.Add(Me.txtPartNumber)
        Me.LayoutControl1.Controls.Add(Me.txtDescription)
        Me.LayoutControl1.Controls.Add(Me.txtReference)
        Me.LayoutControl1.Controls.Add(Me.cboManufacturer)
        Me.LayoutControl1.Controls.Add(Me.cboClassification)
        Me.LayoutControl1.Controls.Add(Me.cboAccount)
        Me.LayoutControl1.Controls.Add(Me.cboLocation)
        Me.LayoutControl1.Controls.Add(Me.cboStorage)
        Me.LayoutControl1.Controls.Add(Me.txtInStockQty)
        Me.LayoutControl1.Controls.Add(Me.txtReorderQty)
        Me.LayoutControl1.Controls.Add(Me.txtMinLevel)
        Me.LayoutControl1.Controls.Add(Me.txtMaxLevel)
        Me.LayoutControl1.Controls.Add(Me.txtVendor)
        Me.LayoutControl1.Controls.Add(Me.txtEquipment)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.OptionsCustomizationForm.DesignTimeCustomizationFormPositionAndSize = New System.Drawing.Rectangle(920, 401, 250, 350)
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(1013, 477)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btnOrderInfo
        '
        Me.btnOrderInfo.Location = New System.Drawing.Point(139, 401)
        Me.btnOrderInfo.Name = "btnOrderInfo"
        Me.btnOrderInfo.Size = New System.Drawing.Size(139, 22)
        Me.btnOrderInfo.StyleController = Me.LayoutControl1
        Me.btnOrderInfo.TabIndex = 53
        Me.btnOrderInfo.Text = "Order Information"
        '
        'ckOnOrder
        '
        Me.ckOnOrder.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsInventory, "OnOrder", True))
        Me.ckOnOrder.Location = New System.Drawing.Point(24, 401)
        Me.ckOnOrder.MenuManager = Me.RibbonControl1
        Me.ckOnOrder.Name = "ckOnOrder"
        Me.ckOnOrder.Properties.Caption = "Item is on order"
        Me.ckOnOrder.Size = New System.Drawing.Size(111, 15)
        Me.ckOnOrder.StyleController = Me.LayoutControl1
        Me.ckOnOrder.TabIndex = 52
        '
        'calcUnitPrice
        '
        Me.calcUnitPrice.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsInventory, "UnitPrice", True))
        Me.calcUnitPrice.Location = New System.Drawing.Point(373, 377)
        Me.calcUnitPrice.MenuManager = Me.RibbonControl1
        Me.calcUnitPrice.Name = "calcUnitPrice"
        Me.calcUnitPrice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcUnitPrice.Size = New System.Drawing.Size(133, 20)
        Me.calcUnitPrice.StyleController = Me.LayoutControl1
        Me.calcUnitPrice.TabIndex = 51
        '
        'calcItemsUnit
        '
        Me.calcItemsUnit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsInventory, "ItemUnit", True))
        Me.calcItemsUnit.Location = New System.Drawing.Point(373, 353)
        Me.calcItemsUnit.MenuManager = Me.RibbonControl1
        Me.calcItemsUnit.Name = "calcItemsUnit"
        Me.calcItemsUnit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcItemsUnit.Size = New System.Drawing.Size(133, 20)
        Me.calcItemsUnit.StyleController = Me.LayoutControl1
        Me.calcItemsUnit.TabIndex = 50
        '
        'ckSelected
        '
        Me.ckSelected.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsInventory, "Selected", True))
        Me.ckSelected.Location = New System.Drawing.Point(24, 143)
        Me.ckSelected.MenuManager = Me.RibbonControl1
        Me.ckSelected.Name = "ckSelected"
        Me.ckSelected.Properties.Caption = "Selected"
        Me.ckSelected.Size = New System.Drawing.Size(482, 15)
        Me.ckSelected.StyleController = Me.LayoutControl1
        Me.ckSelected.TabIndex = 48
        '
        'calcComparePrice
        '
        Me.calcComparePrice.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPartsVendors, "UnitPrice", True))
        Me.calcComparePrice.Location = New System.Drawing.Point(870, 333)
        Me.calcComparePrice.MenuManager = Me.RibbonControl1
        Me.calcComparePrice.Name = "calcComparePrice"
        Me.calcComparePrice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcComparePrice.Size = New System.Drawing.Size(119, 20)
        Me.calcComparePrice.StyleController = Me.LayoutControl1
        Me.calcComparePrice.TabIndex = 47
        '
        'bsPartsVendors
        '
        Me.bsPartsVendors.DataMember = "Parts_Vendors"
        Me.bsPartsVendors.DataSource = Me.MCMainDataSet
        '
        'DateEdit1
        '
        Me.DateEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPartsVendors, "CompareDate", True))
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(870, 309)
        Me.DateEdit1.MenuManager = Me.RibbonControl1
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit1.Size = New System.Drawing.Size(119, 20)
        Me.DateEdit1.StyleController = Me.LayoutControl1
        Me.DateEdit1.TabIndex = 46
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(778, 260)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(211, 14)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 45
        Me.LabelControl1.Text = "Vendor Price Comparisons             "
        '
        'txtStorageBin
        '
        Me.txtStorageBin.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "StorageBin", True))
        Me.txtStorageBin.Location = New System.Drawing.Point(852, 190)
        Me.txtStorageBin.MenuManager = Me.RibbonControl1
        Me.txtStorageBin.Name = "txtStorageBin"
        Me.txtStorageBin.Properties.MaxLength = 30
        Me.txtStorageBin.Size = New System.Drawing.Size(137, 20)
        Me.txtStorageBin.StyleController = Me.LayoutControl1
        Me.txtStorageBin.TabIndex = 43
        '
        'txtStorageAisle
        '
        Me.txtStorageAisle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "StorageAisle", True))
        Me.txtStorageAisle.Location = New System.Drawing.Point(626, 190)
        Me.txtStorageAisle.MenuManager = Me.RibbonControl1
        Me.txtStorageAisle.Name = "txtStorageAisle"
        Me.txtStorageAisle.Properties.MaxLength = 30
        Me.txtStorageAisle.Size = New System.Drawing.Size(130, 20)
        Me.txtStorageAisle.StyleController = Me.LayoutControl1
        Me.txtStorageAisle.TabIndex = 42
        '
        'dataVendors
        '
        Me.dataVendors.DataSource = Me.bsPartsVendors
        Me.dataVendors.Location = New System.Drawing.Point(534, 434)
        Me.dataVendors.Name = "dataVendors"
        Me.dataVendors.Size = New System.Drawing.Size(240, 19)
        Me.dataVendors.StyleController = Me.LayoutControl1
        Me.dataVendors.TabIndex = 41
        Me.dataVendors.Text = "DataNavigator2"
        '
        'dataAssets
        '
        Me.dataAssets.DataSource = Me.bsParts_Assets
        Me.dataAssets.Location = New System.Drawing.Point(613, 434)
        Me.dataAssets.Name = "dataAssets"
        Me.dataAssets.Size = New System.Drawing.Size(248, 19)
        Me.dataAssets.StyleController = Me.LayoutControl1
        Me.dataAssets.TabIndex = 40
        Me.dataAssets.Text = "DataNavigator1"
        '
        'bsParts_Assets
        '
        Me.bsParts_Assets.DataMember = "Parts_Assets"
        Me.bsParts_Assets.DataSource = Me.MCMainDataSet
        '
        'gridVendors
        '
        Me.gridVendors.DataSource = Me.bsPartsVendors
        Me.gridVendors.Location = New System.Drawing.Point(534, 260)
        Me.gridVendors.MainView = Me.GridView6
        Me.gridVendors.MenuManager = Me.RibbonControl1
        Me.gridVendors.MinimumSize = New System.Drawing.Size(240, 0)
        Me.gridVendors.Name = "gridVendors"
        Me.gridVendors.Size = New System.Drawing.Size(240, 170)
        Me.gridVendors.TabIndex = 38
        Me.gridVendors.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView6})
        '
        'GridView6
        '
        Me.GridView6.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID3, Me.colContactID, Me.colCompany, Me.colReference3})
        Me.GridView6.GridControl = Me.gridVendors
        Me.GridView6.Name = "GridView6"
        Me.GridView6.OptionsView.ShowGroupPanel = False
        '
        'colUniqueID3
        '
        Me.colUniqueID3.FieldName = "UniqueID"
        Me.colUniqueID3.Name = "colUniqueID3"
        Me.colUniqueID3.OptionsColumn.AllowEdit = False
        '
        'colContactID
        '
        Me.colContactID.FieldName = "ContactID"
        Me.colContactID.Name = "colContactID"
        Me.colContactID.OptionsColumn.AllowEdit = False
        '
        'colCompany
        '
        Me.colCompany.FieldName = "Company"
        Me.colCompany.Name = "colCompany"
        Me.colCompany.OptionsColumn.AllowEdit = False
        Me.colCompany.Visible = True
        Me.colCompany.VisibleIndex = 0
        Me.colCompany.Width = 917
        '
        'colReference3
        '
        Me.colReference3.FieldName = "Reference"
        Me.colReference3.Name = "colReference3"
        Me.colReference3.OptionsColumn.AllowEdit = False
        Me.colReference3.Visible = True
        Me.colReference3.VisibleIndex = 1
        Me.colReference3.Width = 527
        '
        'btnSelectUnit
        '
        Me.btnSelectUnit.Location = New System.Drawing.Point(378, 327)
        Me.btnSelectUnit.Name = "btnSelectUnit"
        Me.btnSelectUnit.Size = New System.Drawing.Size(128, 22)
        Me.btnSelectUnit.StyleController = Me.LayoutControl1
        ToolTipTitleItem45.Text = "Select Unit Type"
        ToolTipItem45.LeftIndent = 6
        ToolTipItem45.Text = "Select the unit type from a list"
        SuperToolTip45.Items.Add(ToolTipTitleItem45)
        SuperToolTip45.Items.Add(ToolTipItem45)
        Me.btnSelectUnit.SuperTip = SuperToolTip45
        Me.btnSelectUnit.TabIndex = 37
        Me.btnSelectUnit.Text = "Manage Unit Types"
        '
        'btnAsset
        '
        Me.btnAsset.Location = New System.Drawing.Point(442, 231)
        Me.btnAsset.Name = "btnAsset"
        Me.btnAsset.Size = New System.Drawing.Size(64, 22)
        Me.btnAsset.StyleController = Me.LayoutControl1
        ToolTipTitleItem46.Text = "Select Primary Equipment"
        ToolTipItem46.LeftIndent = 6
        ToolTipItem46.Text = "Select an asset from the database"
        SuperToolTip46.Items.Add(ToolTipTitleItem46)
        SuperToolTip46.Items.Add(ToolTipItem46)
        Me.btnAsset.SuperTip = SuperToolTip46
        Me.btnAsset.TabIndex = 36
        Me.btnAsset.Text = "Select"
        '
        'btnVendor
        '
        Me.btnVendor.Location = New System.Drawing.Point(442, 205)
        Me.btnVendor.Name = "btnVendor"
        Me.btnVendor.Size = New System.Drawing.Size(64, 22)
        Me.btnVendor.StyleController = Me.LayoutControl1
        ToolTipTitleItem47.Text = "Select Primary Vendor"
        ToolTipItem47.LeftIndent = 6
        ToolTipItem47.Text = "Select a Vendor from the database"
        SuperToolTip47.Items.Add(ToolTipTitleItem47)
        SuperToolTip47.Items.Add(ToolTipItem47)
        Me.btnVendor.SuperTip = SuperToolTip47
        Me.btnVendor.TabIndex = 35
        Me.btnVendor.Text = "Select"
        '
        'gridAssets
        '
        Me.gridAssets.DataSource = Me.bsParts_Assets
        Me.gridAssets.Location = New System.Drawing.Point(613, 260)
        Me.gridAssets.MainView = Me.GridView7
        Me.gridAssets.MenuManager = Me.RibbonControl1
        Me.gridAssets.MinimumSize = New System.Drawing.Size(248, 0)
        Me.gridAssets.Name = "gridAssets"
        Me.gridAssets.Size = New System.Drawing.Size(248, 170)
        Me.gridAssets.TabIndex = 39
        Me.gridAssets.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView7})
        '
        'GridView7
        '
        Me.GridView7.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID2, Me.colEquipID, Me.colDescription2, Me.colReference2})
        Me.GridView7.GridControl = Me.gridAssets
        Me.GridView7.Name = "GridView7"
        Me.GridView7.OptionsView.ShowGroupPanel = False
        '
        'colUniqueID2
        '
        Me.colUniqueID2.FieldName = "UniqueID"
        Me.colUniqueID2.Name = "colUniqueID2"
        Me.colUniqueID2.OptionsColumn.AllowEdit = False
        '
        'colEquipID
        '
        Me.colEquipID.FieldName = "EquipID"
        Me.colEquipID.Name = "colEquipID"
        Me.colEquipID.OptionsColumn.AllowEdit = False
        '
        'colDescription2
        '
        Me.colDescription2.FieldName = "Description"
        Me.colDescription2.Name = "colDescription2"
        Me.colDescription2.OptionsColumn.AllowEdit = False
        Me.colDescription2.Visible = True
        Me.colDescription2.VisibleIndex = 0
        Me.colDescription2.Width = 854
        '
        'colReference2
        '
        Me.colReference2.FieldName = "Reference"
        Me.colReference2.Name = "colReference2"
        Me.colReference2.OptionsColumn.AllowEdit = False
        Me.colReference2.Width = 590
        '
        'btnClassification
        '
        Me.btnClassification.Location = New System.Drawing.Point(868, 43)
        Me.btnClassification.Name = "btnClassification"
        Me.btnClassification.Size = New System.Drawing.Size(121, 22)
        Me.btnClassification.StyleController = Me.LayoutControl1
        ToolTipTitleItem48.Text = "Select Classification"
        ToolTipItem48.LeftIndent = 6
        ToolTipItem48.Text = "Select a classification from a list"
        SuperToolTip48.Items.Add(ToolTipTitleItem48)
        SuperToolTip48.Items.Add(ToolTipItem48)
        Me.btnClassification.SuperTip = SuperToolTip48
        Me.btnClassification.TabIndex = 33
        Me.btnClassification.Text = "Manage"
        '
        'btnAccount
        '
        Me.btnAccount.Location = New System.Drawing.Point(868, 69)
        Me.btnAccount.Name = "btnAccount"
        Me.btnAccount.Size = New System.Drawing.Size(121, 22)
        Me.btnAccount.StyleController = Me.LayoutControl1
        ToolTipTitleItem49.Text = "Select Account"
        ToolTipItem49.LeftIndent = 6
        ToolTipItem49.Text = "Select an account from a list"
        SuperToolTip49.Items.Add(ToolTipTitleItem49)
        SuperToolTip49.Items.Add(ToolTipItem49)
        Me.btnAccount.SuperTip = SuperToolTip49
        Me.btnAccount.TabIndex = 34
        Me.btnAccount.Text = "Manage"
        '
        'btnStorage
        '
        Me.btnStorage.Location = New System.Drawing.Point(870, 164)
        Me.btnStorage.Name = "btnStorage"
        Me.btnStorage.Size = New System.Drawing.Size(119, 22)
        Me.btnStorage.StyleController = Me.LayoutControl1
        ToolTipTitleItem50.Text = "Select Storage Location"
        ToolTipItem50.LeftIndent = 6
        ToolTipItem50.Text = "Select a storage location from a list"
        SuperToolTip50.Items.Add(ToolTipTitleItem50)
        SuperToolTip50.Items.Add(ToolTipItem50)
        Me.btnStorage.SuperTip = SuperToolTip50
        Me.btnStorage.TabIndex = 32
        Me.btnStorage.Text = "Manage"
        '
        'btnCheckReference
        '
        Me.btnCheckReference.Location = New System.Drawing.Point(442, 43)
        Me.btnCheckReference.Name = "btnCheckReference"
        Me.btnCheckReference.Size = New System.Drawing.Size(64, 22)
        Me.btnCheckReference.StyleController = Me.LayoutControl1
        ToolTipTitleItem51.Text = "Check Reference"
        ToolTipItem51.LeftIndent = 6
        ToolTipItem51.Text = "Check to see if the supplied reference is unique"
        SuperToolTip51.Items.Add(ToolTipTitleItem51)
        SuperToolTip51.Items.Add(ToolTipItem51)
        Me.btnCheckReference.SuperTip = SuperToolTip51
        Me.btnCheckReference.TabIndex = 29
        Me.btnCheckReference.Text = "Check"
        '
        'ckDiscontinued
        '
        Me.ckDiscontinued.Location = New System.Drawing.Point(318, 119)
        Me.ckDiscontinued.MenuManager = Me.RibbonControl1
        Me.ckDiscontinued.Name = "ckDiscontinued"
        Me.ckDiscontinued.Properties.Caption = "Discontinued Item"
        Me.ckDiscontinued.Size = New System.Drawing.Size(120, 15)
        Me.ckDiscontinued.StyleController = Me.LayoutControl1
        Me.ckDiscontinued.TabIndex = 27
        '
        'txtUses
        '
        Me.txtUses.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Uses", True))
        Me.txtUses.Location = New System.Drawing.Point(36, 334)
        Me.txtUses.MenuManager = Me.RibbonControl1
        Me.txtUses.Name = "txtUses"
        Me.txtUses.Size = New System.Drawing.Size(458, 107)
        Me.txtUses.StyleController = Me.LayoutControl1
        Me.txtUses.TabIndex = 26
        Me.txtUses.UseOptimizedRendering = True
        '
        'btnSelectMfg
        '
        Me.btnSelectMfg.Location = New System.Drawing.Point(442, 93)
        Me.btnSelectMfg.Name = "btnSelectMfg"
        Me.btnSelectMfg.Size = New System.Drawing.Size(64, 22)
        Me.btnSelectMfg.StyleController = Me.LayoutControl1
        ToolTipTitleItem52.Text = "Select Manufacturer"
        ToolTipItem52.LeftIndent = 6
        ToolTipItem52.Text = "Select a manufacturer from a list"
        SuperToolTip52.Items.Add(ToolTipTitleItem52)
        SuperToolTip52.Items.Add(ToolTipItem52)
        Me.btnSelectMfg.SuperTip = SuperToolTip52
        Me.btnSelectMfg.TabIndex = 30
        Me.btnSelectMfg.Text = "Manage"
        '
        'btnLocation
        '
        Me.btnLocation.Location = New System.Drawing.Point(870, 138)
        Me.btnLocation.Name = "btnLocation"
        Me.btnLocation.Size = New System.Drawing.Size(119, 22)
        Me.btnLocation.StyleController = Me.LayoutControl1
        ToolTipTitleItem53.Text = "Select Location"
        ToolTipItem53.LeftIndent = 6
        ToolTipItem53.Text = "Select a location from a list"
        SuperToolTip53.Items.Add(ToolTipTitleItem53)
        SuperToolTip53.Items.Add(ToolTipItem53)
        Me.btnLocation.SuperTip = SuperToolTip53
        Me.btnLocation.TabIndex = 31
        Me.btnLocation.Text = "Manage"
        '
        'ckAutoReference
        '
        Me.ckAutoReference.Location = New System.Drawing.Point(401, 43)
        Me.ckAutoReference.Name = "ckAutoReference"
        Me.ckAutoReference.Size = New System.Drawing.Size(37, 22)
        Me.ckAutoReference.StyleController = Me.LayoutControl1
        ToolTipTitleItem1.Text = "Auto Reference"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Creates a reference ID based on description"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.ckAutoReference.SuperTip = SuperToolTip1
        Me.ckAutoReference.TabIndex = 28
        Me.ckAutoReference.Text = "Auto"
        '
        'txtSpecs
        '
        Me.txtSpecs.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Specs", True))
        Me.txtSpecs.Location = New System.Drawing.Point(36, 334)
        Me.txtSpecs.MenuManager = Me.RibbonControl1
        Me.txtSpecs.MinimumSize = New System.Drawing.Size(0, 40)
        Me.txtSpecs.Name = "txtSpecs"
        Me.txtSpecs.Size = New System.Drawing.Size(458, 107)
        Me.txtSpecs.StyleController = Me.LayoutControl1
        Me.txtSpecs.TabIndex = 16
        Me.txtSpecs.UseOptimizedRendering = True
        '
        'txtPartNumber
        '
        Me.txtPartNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "PartNo", True))
        Me.txtPartNumber.Location = New System.Drawing.Point(116, 119)
        Me.txtPartNumber.MenuManager = Me.RibbonControl1
        Me.txtPartNumber.Name = "txtPartNumber"
        Me.txtPartNumber.Size = New System.Drawing.Size(198, 20)
        Me.txtPartNumber.StyleController = Me.LayoutControl1
        Me.txtPartNumber.TabIndex = 7
        '
        'txtDescription
        '
        Me.txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Description", True))
        Me.txtDescription.Location = New System.Drawing.Point(116, 69)
        Me.txtDescription.MenuManager = Me.RibbonControl1
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(322, 20)
        Me.txtDescription.StyleController = Me.LayoutControl1
        Me.txtDescription.TabIndex = 5
        '
        'txtReference
        '
        Me.txtReference.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Reference", True))
        Me.txtReference.Location = New System.Drawing.Point(116, 43)
        Me.txtReference.MenuManager = Me.RibbonControl1
        Me.txtReference.Name = "txtReference"
        Me.txtReference.Size = New System.Drawing.Size(270, 20)
        Me.txtReference.StyleController = Me.LayoutControl1
        Me.txtReference.TabIndex = 4
        '
        'cboManufacturer
        '
        Me.cboManufacturer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Manufacturer", True))
        Me.cboManufacturer.Location = New System.Drawing.Point(116, 93)
        Me.cboManufacturer.MenuManager = Me.RibbonControl1
        Me.cboManufacturer.Name = "cboManufacturer"
        Me.cboManufacturer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboManufacturer.Size = New System.Drawing.Size(322, 20)
        Me.cboManufacturer.StyleController = Me.LayoutControl1
        Me.cboManufacturer.TabIndex = 6
        '
        'cboClassification
        '
        Me.cboClassification.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Classification", True))
        Me.cboClassification.Location = New System.Drawing.Point(626, 43)
        Me.cboClassification.MenuManager = Me.RibbonControl1
        Me.cboClassification.Name = "cboClassification"
        Me.cboClassification.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboClassification.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboClassification.Size = New System.Drawing.Size(238, 20)
        Me.cboClassification.StyleController = Me.LayoutControl1
        Me.cboClassification.TabIndex = 9
        '
        'cboAccount
        '
        Me.cboAccount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Account", True))
        Me.cboAccount.Location = New System.Drawing.Point(626, 69)
        Me.cboAccount.MenuManager = Me.RibbonControl1
        Me.cboAccount.Name = "cboAccount"
        Me.cboAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAccount.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboAccount.Size = New System.Drawing.Size(238, 20)
        Me.cboAccount.StyleController = Me.LayoutControl1
        Me.cboAccount.TabIndex = 24
        '
        'cboLocation
        '
        Me.cboLocation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Location", True))
        Me.cboLocation.Location = New System.Drawing.Point(626, 138)
        Me.cboLocation.MenuManager = Me.RibbonControl1
        Me.cboLocation.Name = "cboLocation"
        Me.cboLocation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboLocation.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboLocation.Size = New System.Drawing.Size(240, 20)
        Me.cboLocation.StyleController = Me.LayoutControl1
        Me.cboLocation.TabIndex = 8
        '
        'cboStorage
        '
        Me.cboStorage.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "StorageLocation", True))
        Me.cboStorage.Location = New System.Drawing.Point(626, 164)
        Me.cboStorage.MenuManager = Me.RibbonControl1
        Me.cboStorage.Name = "cboStorage"
        Me.cboStorage.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStorage.Size = New System.Drawing.Size(240, 20)
        Me.cboStorage.StyleController = Me.LayoutControl1
        Me.cboStorage.TabIndex = 25
        '
        'txtInStockQty
        '
        Me.txtInStockQty.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "InStockQty", True))
        Me.txtInStockQty.Location = New System.Drawing.Point(116, 303)
    End Sub

End Class
