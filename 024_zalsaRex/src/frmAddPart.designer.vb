Partial Class frmAddPart
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Dim ReferenceLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim ManufacturerLabel As System.Windows.Forms.Label
        Dim PartNoLabel As System.Windows.Forms.Label
        Dim VendorLabel As System.Windows.Forms.Label
        Dim LocationLabel As System.Windows.Forms.Label
        Dim lblAccount As System.Windows.Forms.Label
        Dim InStockQtyLabel As System.Windows.Forms.Label
        Dim MinLevelLabel As System.Windows.Forms.Label
        Dim MaxLevelLabel As System.Windows.Forms.Label
        Dim UnitPriceLabel As System.Windows.Forms.Label
        Dim ItemUnitLabel As System.Windows.Forms.Label
        Dim UnitTypeLabel As System.Windows.Forms.Label
        Dim ReorderQtyLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAddPart))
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
        Me.txtUnitPrice = New DevExpress.XtraEditors.CalcEdit()
        Me.bsInventory = New System.Windows.Forms.BindingSource()
        Me.MCMainDataSet = New zalsaRex.MCMainDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPartCnt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEquipmentID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colManufacturer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpecs = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStoargeLocation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEquipmentName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMinLevel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaxLevel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendorID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReorder = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTemp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInStockQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLastPurchase = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPicture = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLastActivity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colActivityType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassification = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSellPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOnOrder = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAttach1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAttach2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSelected = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscontinue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStorageAisle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStorageBin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUses = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrpTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBarcode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBarcodeText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gridInventory = New DevExpress.XtraGrid.GridControl()
        Me.tabLookup = New DevExpress.XtraTab.XtraTabPage()
        Me.smallImages = New System.Windows.Forms.ImageList()
        Me.cboUnitType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ckActiveOnly = New DevExpress.XtraEditors.CheckEdit()
        Me.txtVendor = New DevExpress.XtraEditors.TextEdit()
        Me.txtPartNo = New DevExpress.XtraEditors.TextEdit()
        Me.txtManufacturer = New DevExpress.XtraEditors.TextEdit()
        Me.txtDescription = New DevExpress.XtraEditors.TextEdit()
        Me.txtReference = New DevExpress.XtraEditors.TextEdit()
        Me.GridPopupMenu = New DevExpress.XtraBars.PopupMenu()
        Me.rbGridPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGridSave = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGridReset = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.ckFilterRow = New DevExpress.XtraEditors.CheckEdit()
        Me.calInstockQty = New DevExpress.XtraEditors.CalcEdit()
        Me.cboPartsAccount = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.grpDetails = New DevExpress.XtraEditors.GroupControl()
        Me.cboLocation = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnSelectVendor = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAutoID = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCheckReference = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelectAccount = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSelectLocation = New DevExpress.XtraEditors.SimpleButton()
        Me.tabDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.grpInvControl = New DevExpress.XtraEditors.GroupControl()
        Me.txtItemUnit = New DevExpress.XtraEditors.CalcEdit()
        Me.txtReorderQty = New DevExpress.XtraEditors.CalcEdit()
        Me.txtMaxLevel = New DevExpress.XtraEditors.CalcEdit()
        Me.txtMinLevel = New DevExpress.XtraEditors.CalcEdit()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCompareCnt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParentID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContactID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colContactCo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitPrice1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsCompatible = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.gridCompare = New DevExpress.XtraGrid.GridControl()
        Me.bsParts_Compare = New System.Windows.Forms.BindingSource()
        Me.dataCompare = New DevExpress.XtraEditors.DataNavigator()
        Me.txtComparePrice = New DevExpress.XtraEditors.CalcEdit()
        Me.btnCompareVendor = New DevExpress.XtraEditors.SimpleButton()
        Me.dateCompare = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtCompareVendor = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.tabCompare = New DevExpress.XtraTab.XtraTabPage()
        Me.tabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.btnUseDefaults = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.btnPartAccount = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtUnitCost = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtOrderQty = New DevExpress.XtraEditors.SpinEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtPartNumber = New DevExpress.XtraEditors.TextEdit()
        Me.txtPartDescription = New DevExpress.XtraEditors.TextEdit()
        Me.cboAccount = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboPartUnitType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.LargeImages = New System.Windows.Forms.ImageList()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.dataParts = New DevExpress.XtraEditors.DataNavigator()
        Me.taInventory = New zalsaRex.MCMainDataSetTableAdapters.InventoryTableAdapter()
        Me.taParts_Compare = New zalsaRex.MCMainDataSetTableAdapters.Parts_CompareTableAdapter()
        InStockQtyLabel = New System.Windows.Forms.Label()
        lblAccount = New System.Windows.Forms.Label()
        LocationLabel = New System.Windows.Forms.Label()
        VendorLabel = New System.Windows.Forms.Label()
        PartNoLabel = New System.Windows.Forms.Label()
        ManufacturerLabel = New System.Windows.Forms.Label()
        DescriptionLabel = New System.Windows.Forms.Label()
        ReferenceLabel = New System.Windows.Forms.Label()
        UnitPriceLabel = New System.Windows.Forms.Label()
        ItemUnitLabel = New System.Windows.Forms.Label()
        UnitTypeLabel = New System.Windows.Forms.Label()
        ReorderQtyLabel = New System.Windows.Forms.Label()
        MaxLevelLabel = New System.Windows.Forms.Label()
        MinLevelLabel = New System.Windows.Forms.Label()
        CType(Me.txtUnitPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabLookup.SuspendLayout()
        CType(Me.cboUnitType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckActiveOnly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtVendor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtManufacturer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReference.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridPopupMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckFilterRow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calInstockQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPartsAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDetails.SuspendLayout()
        CType(Me.cboLocation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDetails.SuspendLayout()
        CType(Me.grpInvControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpInvControl.SuspendLayout()
        CType(Me.txtItemUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReorderQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMaxLevel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMinLevel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridCompare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsParts_Compare, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtComparePrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateCompare.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateCompare.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCompareVendor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.tabCompare.SuspendLayout()
        CType(Me.tabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabControl.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtUnitCost.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtOrderQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartNumber.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPartDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboAccount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPartUnitType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'InStockQtyLabel
        '
        InStockQtyLabel.AutoSize = True
        InStockQtyLabel.Location = New System.Drawing.Point(20, 256)
        InStockQtyLabel.Name = "InStockQtyLabel"
        InStockQtyLabel.Size = New System.Drawing.Size(71, 13)
        InStockQtyLabel.TabIndex = 21
        InStockQtyLabel.Text = "In Stock Qty:"
        '
        'lblAccount
        '
        lblAccount.AutoSize = True
        lblAccount.Location = New System.Drawing.Point(18, 224)
        lblAccount.Name = "lblAccount"
        lblAccount.Size = New System.Drawing.Size(50, 13)
        lblAccount.TabIndex = 18
        lblAccount.Text = "Account:"
        '
        'LocationLabel
        '
        LocationLabel.AutoSize = True
        LocationLabel.Location = New System.Drawing.Point(18, 192)
        LocationLabel.Name = "LocationLabel"
        LocationLabel.Size = New System.Drawing.Size(51, 13)
        LocationLabel.TabIndex = 15
        LocationLabel.Text = "Location:"
        '
        'VendorLabel
        '
        VendorLabel.AutoSize = True
        VendorLabel.Location = New System.Drawing.Point(18, 160)
        VendorLabel.Name = "VendorLabel"
        VendorLabel.Size = New System.Drawing.Size(45, 13)
        VendorLabel.TabIndex = 13
        VendorLabel.Text = "Vendor:"
        '
        'PartNoLabel
        '
        PartNoLabel.AutoSize = True
        PartNoLabel.Location = New System.Drawing.Point(18, 128)
        PartNoLabel.Name = "PartNoLabel"
        PartNoLabel.Size = New System.Drawing.Size(47, 13)
        PartNoLabel.TabIndex = 11
        PartNoLabel.Text = "Part No:"
        '
        'ManufacturerLabel
        '
        ManufacturerLabel.AutoSize = True
        ManufacturerLabel.Location = New System.Drawing.Point(18, 99)
        ManufacturerLabel.Name = "ManufacturerLabel"
        ManufacturerLabel.Size = New System.Drawing.Size(76, 13)
        ManufacturerLabel.TabIndex = 9
        ManufacturerLabel.Text = "Manufacturer:"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Location = New System.Drawing.Point(18, 69)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(64, 13)
        DescriptionLabel.TabIndex = 7
        DescriptionLabel.Text = "Description:"
        '
        'ReferenceLabel
        '
        ReferenceLabel.AutoSize = True
        ReferenceLabel.Location = New System.Drawing.Point(20, 40)
        ReferenceLabel.Name = "ReferenceLabel"
        ReferenceLabel.Size = New System.Drawing.Size(61, 13)
        ReferenceLabel.TabIndex = 3
        ReferenceLabel.Text = "Reference:"
        '
        'UnitPriceLabel
        '
        UnitPriceLabel.AutoSize = True
        UnitPriceLabel.Location = New System.Drawing.Point(14, 229)
        UnitPriceLabel.Name = "UnitPriceLabel"
        UnitPriceLabel.Size = New System.Drawing.Size(56, 13)
        UnitPriceLabel.TabIndex = 34
        UnitPriceLabel.Text = "Unit Price:"
        '
        'ItemUnitLabel
        '
        ItemUnitLabel.AutoSize = True
        ItemUnitLabel.Location = New System.Drawing.Point(14, 189)
        ItemUnitLabel.Name = "ItemUnitLabel"
        ItemUnitLabel.Size = New System.Drawing.Size(71, 13)
        ItemUnitLabel.TabIndex = 32
        ItemUnitLabel.Text = "Items in Unit:"
        '
        'UnitTypeLabel
        '
        UnitTypeLabel.AutoSize = True
        UnitTypeLabel.Location = New System.Drawing.Point(14, 149)
        UnitTypeLabel.Name = "UnitTypeLabel"
        UnitTypeLabel.Size = New System.Drawing.Size(57, 13)
        UnitTypeLabel.TabIndex = 30
        UnitTypeLabel.Text = "Unit Type:"
        '
        'ReorderQtyLabel
        '
        ReorderQtyLabel.AutoSize = True
        ReorderQtyLabel.Location = New System.Drawing.Point(14, 109)
        ReorderQtyLabel.Name = "ReorderQtyLabel"
        ReorderQtyLabel.Size = New System.Drawing.Size(71, 13)
        ReorderQtyLabel.TabIndex = 28
        ReorderQtyLabel.Text = "Reorder Qty:"
        '
        'MaxLevelLabel
        '
        MaxLevelLabel.AutoSize = True
        MaxLevelLabel.Location = New System.Drawing.Point(14, 69)
        MaxLevelLabel.Name = "MaxLevelLabel"
        MaxLevelLabel.Size = New System.Drawing.Size(59, 13)
        MaxLevelLabel.TabIndex = 26
        MaxLevelLabel.Text = "Max Level:"
        '
        'MinLevelLabel
        '
        MinLevelLabel.AutoSize = True
        MinLevelLabel.Location = New System.Drawing.Point(14, 29)
        MinLevelLabel.Name = "MinLevelLabel"
        MinLevelLabel.Size = New System.Drawing.Size(55, 13)
        MinLevelLabel.TabIndex = 24
        MinLevelLabel.Text = "Min Level:"
        '
        'txtUnitPrice
        '
        Me.txtUnitPrice.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsInventory, "UnitPrice", True))
        Me.txtUnitPrice.Location = New System.Drawing.Point(17, 256)
        Me.txtUnitPrice.Name = "txtUnitPrice"
        Me.txtUnitPrice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtUnitPrice.Size = New System.Drawing.Size(100, 20)
        Me.txtUnitPrice.TabIndex = 40
        '
        'bsInventory
        '
        Me.bsInventory.DataMember = "Inventory"
        Me.bsInventory.DataSource = Me.MCMainDataSet
        '
        'MCMainDataSet
        '
        Me.MCMainDataSet.DataSetName = "MCMainDataSet"
        Me.MCMainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPartCnt, Me.colEquipmentID, Me.colReference, Me.colDescription, Me.colManufacturer, Me.colPartNo, Me.colSpecs, Me.colVendor, Me.colStoargeLocation, Me.colEquipmentName, Me.colUnitPrice, Me.colMinLevel, Me.colMaxLevel, Me.colVendorID, Me.colReorder, Me.colUnitType, Me.colTemp, Me.colInStockQty, Me.colNotes, Me.colItemUnit, Me.colLastPurchase, Me.colPicture, Me.colLastActivity, Me.colActivityType, Me.colClassification, Me.colAccount, Me.colSellPrice, Me.colOnOrder, Me.colAttach1, Me.colAttach2, Me.colSelected, Me.colDiscontinue, Me.colLocation, Me.colStorageAisle, Me.colStorageBin, Me.colUses, Me.colGrpTitle, Me.colBarcode, Me.colBarcodeText, Me.colUser1, Me.colUser2, Me.colUser3, Me.colUser4, Me.colUser5, Me.colUser6, Me.colUser7, Me.colTitle1, Me.colTitle2, Me.colTitle3, Me.colTitle4, Me.colTitle5, Me.colTitle6, Me.colTitle7, Me.colTitle8})
        Me.GridView1.GridControl = Me.gridInventory
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        '
        'colPartCnt
        '
        Me.colPartCnt.FieldName = "PartCnt"
        Me.colPartCnt.Name = "colPartCnt"
        Me.colPartCnt.OptionsColumn.AllowEdit = False
        '
        'colEquipmentID
        '
        Me.colEquipmentID.FieldName = "EquipmentID"
        Me.colEquipmentID.Name = "colEquipmentID"
        Me.colEquipmentID.OptionsColumn.AllowEdit = False
        '
        'colReference
        '
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.OptionsColumn.AllowEdit = False
        Me.colReference.Visible = True
        Me.colReference.VisibleIndex = 0
        Me.colReference.Width = 178
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 1
        Me.colDescription.Width = 225
        '
        'colManufacturer
        '
        Me.colManufacturer.FieldName = "Manufacturer"
        Me.colManufacturer.Name = "colManufacturer"
        Me.colManufacturer.OptionsColumn.AllowEdit = False
        Me.colManufacturer.Visible = True
        Me.colManufacturer.VisibleIndex = 2
        Me.colManufacturer.Width = 225
        '
        'colPartNo
        '
        Me.colPartNo.FieldName = "PartNo"
        Me.colPartNo.Name = "colPartNo"
        Me.colPartNo.OptionsColumn.AllowEdit = False
        Me.colPartNo.Visible = True
        Me.colPartNo.VisibleIndex = 3
        Me.colPartNo.Width = 225
        '
        'colSpecs
        '
        Me.colSpecs.FieldName = "Specs"
        Me.colSpecs.Name = "colSpecs"
        Me.colSpecs.OptionsColumn.AllowEdit = False
        '
        'colVendor
        '
        Me.colVendor.FieldName = "Vendor"
        Me.colVendor.Name = "colVendor"
        Me.colVendor.OptionsColumn.AllowEdit = False
        '
        'colStoargeLocation
        '
        Me.colStoargeLocation.FieldName = "StoargeLocation"
        Me.colStoargeLocation.Name = "colStoargeLocation"
        Me.colStoargeLocation.OptionsColumn.AllowEdit = False
        '
        'colEquipmentName
        '
        Me.colEquipmentName.FieldName = "EquipmentName"
        Me.colEquipmentName.Name = "colEquipmentName"
        Me.colEquipmentName.OptionsColumn.AllowEdit = False
        '
        'colUnitPrice
        '
        Me.colUnitPrice.FieldName = "UnitPrice"
        Me.colUnitPrice.Name = "colUnitPrice"
        Me.colUnitPrice.OptionsColumn.AllowEdit = False
        '
        'colMinLevel
        '
        Me.colMinLevel.FieldName = "MinLevel"
        Me.colMinLevel.Name = "colMinLevel"
        Me.colMinLevel.OptionsColumn.AllowEdit = False
        '
        'colMaxLevel
        '
        Me.colMaxLevel.FieldName = "MaxLevel"
        Me.colMaxLevel.Name = "colMaxLevel"
        Me.colMaxLevel.OptionsColumn.AllowEdit = False
        '
        'colVendorID
        '
        Me.colVendorID.FieldName = "VendorID"
        Me.colVendorID.Name = "colVendorID"
        Me.colVendorID.OptionsColumn.AllowEdit = False
        '
        'colReorder
        '
        Me.colReorder.FieldName = "Reorder"
        Me.colReorder.Name = "colReorder"
        Me.colReorder.OptionsColumn.AllowEdit = False
        '
        'colUnitType
        '
        Me.colUnitType.FieldName = "UnitType"
        Me.colUnitType.Name = "colUnitType"
        Me.colUnitType.OptionsColumn.AllowEdit = False
        '
        'colTemp
        '
        Me.colTemp.FieldName = "Temp"
        Me.colTemp.Name = "colTemp"
        Me.colTemp.OptionsColumn.AllowEdit = False
        '
        'colInStockQty
        '
        Me.colInStockQty.FieldName = "InStockQty"
        Me.colInStockQty.Name = "colInStockQty"
        Me.colInStockQty.OptionsColumn.AllowEdit = False
        '
        'colNotes
        '
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        Me.colNotes.OptionsColumn.AllowEdit = False
        '
        'colItemUnit
        '
        Me.colItemUnit.FieldName = "ItemUnit"
        Me.colItemUnit.Name = "colItemUnit"
        Me.colItemUnit.OptionsColumn.AllowEdit = False
        '
        'colLastPurchase
        '
        Me.colLastPurchase.FieldName = "LastPurchase"
        Me.colLastPurchase.Name = "colLastPurchase"
        Me.colLastPurchase.OptionsColumn.AllowEdit = False
        '
        'colPicture
        '
        Me.colPicture.FieldName = "Picture"
        Me.colPicture.Name = "colPicture"
        Me.colPicture.OptionsColumn.AllowEdit = False
        '
        'colLastActivity
        '
        Me.colLastActivity.FieldName = "LastActivity"
        Me.colLastActivity.Name = "colLastActivity"
        Me.colLastActivity.OptionsColumn.AllowEdit = False
        '
        'colActivityType
        '
        Me.colActivityType.FieldName = "ActivityType"
        Me.colActivityType.Name = "colActivityType"
        Me.colActivityType.OptionsColumn.AllowEdit = False
        '
        'colClassification
        '
        Me.colClassification.FieldName = "Classification"
        Me.colClassification.Name = "colClassification"
        Me.colClassification.OptionsColumn.AllowEdit = False
        Me.colClassification.Visible = True
        Me.colClassification.VisibleIndex = 4
        Me.colClassification.Width = 230
        '
        'colAccount
        '
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        Me.colAccount.OptionsColumn.AllowEdit = False
        '
        'colSellPrice
        '
        Me.colSellPrice.FieldName = "SellPrice"
        Me.colSellPrice.Name = "colSellPrice"
        Me.colSellPrice.OptionsColumn.AllowEdit = False
        '
        'colOnOrder
        '
        Me.colOnOrder.FieldName = "OnOrder"
        Me.colOnOrder.Name = "colOnOrder"
        Me.colOnOrder.OptionsColumn.AllowEdit = False
        '
        'colAttach1
        '
        Me.colAttach1.FieldName = "Attach1"
        Me.colAttach1.Name = "colAttach1"
        Me.colAttach1.OptionsColumn.AllowEdit = False
        '
        'colAttach2
        '
        Me.colAttach2.FieldName = "Attach2"
        Me.colAttach2.Name = "colAttach2"
        Me.colAttach2.OptionsColumn.AllowEdit = False
        '
        'colSelected
        '
        Me.colSelected.FieldName = "Selected"
        Me.colSelected.Name = "colSelected"
        Me.colSelected.OptionsColumn.AllowEdit = False
        '
        'colDiscontinue
        '
        Me.colDiscontinue.FieldName = "Discontinue"
        Me.colDiscontinue.Name = "colDiscontinue"
        Me.colDiscontinue.OptionsColumn.AllowEdit = False
        '
        'colLocation
        '
        Me.colLocation.FieldName = "Location"
        Me.colLocation.Name = "colLocation"
        Me.colLocation.OptionsColumn.AllowEdit = False
        '
        'colStorageAisle
        '
        Me.colStorageAisle.FieldName = "StorageAisle"
        Me.colStorageAisle.Name = "colStorageAisle"
        Me.colStorageAisle.OptionsColumn.AllowEdit = False
        '
        'colStorageBin
        '
        Me.colStorageBin.FieldName = "StorageBin"
        Me.colStorageBin.Name = "colStorageBin"
        Me.colStorageBin.OptionsColumn.AllowEdit = False
        '
        'colUses
        '
        Me.colUses.FieldName = "Uses"
        Me.colUses.Name = "colUses"
        Me.colUses.OptionsColumn.AllowEdit = False
        '
        'colGrpTitle
        '
        Me.colGrpTitle.FieldName = "GrpTitle"
        Me.colGrpTitle.Name = "colGrpTitle"
        Me.colGrpTitle.OptionsColumn.AllowEdit = False
        '
        'colBarcode
        '
        Me.colBarcode.FieldName = "Barcode"
        Me.colBarcode.Name = "colBarcode"
        Me.colBarcode.OptionsColumn.AllowEdit = False
        '
        'colBarcodeText
        '
        Me.colBarcodeText.FieldName = "BarcodeText"
        Me.colBarcodeText.Name = "colBarcodeText"
        Me.colBarcodeText.OptionsColumn.AllowEdit = False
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
        'gridInventory
        '
        Me.gridInventory.DataSource = Me.bsInventory
        Me.gridInventory.Location = New System.Drawing.Point(3, 3)
        Me.gridInventory.MainView = Me.GridView1
        Me.gridInventory.Name = "gridInventory"
        Me.gridInventory.Size = New System.Drawing.Size(577, 329)
        Me.gridInventory.TabIndex = 0
        Me.gridInventory.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'tabLookup
        '
        Me.tabLookup.Controls.Add(Me.gridInventory)
        Me.tabLookup.Name = "tabLookup"
        Me.tabLookup.Size = New System.Drawing.Size(583, 335)
        Me.tabLookup.Text = "Lookup"
        '
        'smallImages
        '
        Me.smallImages.ImageStream = CType(resources.GetObject("smallImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.smallImages.TransparentColor = System.Drawing.Color.Transparent
        Me.smallImages.Images.SetKeyName(0, "table_reset16h.png")
        Me.smallImages.Images.SetKeyName(1, "table_save16h.png")
        Me.smallImages.Images.SetKeyName(2, "tablePrint16.png")
        '
        'cboUnitType
        '
        Me.cboUnitType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "UnitType", True))
        Me.cboUnitType.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsInventory, "UnitType", True))
        Me.cboUnitType.Location = New System.Drawing.Point(17, 166)
        Me.cboUnitType.Name = "cboUnitType"
        Me.cboUnitType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboUnitType.Size = New System.Drawing.Size(100, 20)
        Me.cboUnitType.TabIndex = 41
        '
        'ckActiveOnly
        '
        Me.ckActiveOnly.EditValue = True
        Me.ckActiveOnly.Location = New System.Drawing.Point(357, 12)
        Me.ckActiveOnly.Name = "ckActiveOnly"
        Me.ckActiveOnly.Properties.Caption = "Show Active Only"
        Me.ckActiveOnly.Size = New System.Drawing.Size(111, 15)
        Me.ckActiveOnly.TabIndex = 70
        '
        'txtVendor
        '
        Me.txtVendor.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Vendor", True))
        Me.txtVendor.Location = New System.Drawing.Point(112, 161)
        Me.txtVendor.Name = "txtVendor"
        Me.txtVendor.Properties.ReadOnly = True
        Me.txtVendor.Size = New System.Drawing.Size(192, 20)
        Me.txtVendor.TabIndex = 31
        '
        'txtPartNo
        '
        Me.txtPartNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "PartNo", True))
        Me.txtPartNo.Location = New System.Drawing.Point(112, 130)
        Me.txtPartNo.Name = "txtPartNo"
        Me.txtPartNo.Properties.MaxLength = 40
        Me.txtPartNo.Size = New System.Drawing.Size(192, 20)
        Me.txtPartNo.TabIndex = 30
        '
        'txtManufacturer
        '
        Me.txtManufacturer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Manufacturer", True))
        Me.txtManufacturer.Location = New System.Drawing.Point(112, 100)
        Me.txtManufacturer.Name = "txtManufacturer"
        Me.txtManufacturer.Properties.MaxLength = 40
        Me.txtManufacturer.Size = New System.Drawing.Size(192, 20)
        Me.txtManufacturer.TabIndex = 29
        '
        'txtDescription
        '
        Me.txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Description", True))
        Me.txtDescription.Location = New System.Drawing.Point(112, 74)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Properties.MaxLength = 40
        Me.txtDescription.Size = New System.Drawing.Size(192, 20)
        Me.txtDescription.TabIndex = 28
        '
        'txtReference
        '
        Me.txtReference.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Reference", True))
        Me.txtReference.Location = New System.Drawing.Point(112, 41)
        Me.txtReference.Name = "txtReference"
        Me.txtReference.Properties.MaxLength = 30
        Me.txtReference.Size = New System.Drawing.Size(100, 20)
        Me.txtReference.TabIndex = 27
        '
        'GridPopupMenu
        '
        Me.GridPopupMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridSave), New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridReset)})
        Me.GridPopupMenu.Manager = Me.BarManager1
        Me.GridPopupMenu.Name = "GridPopupMenu"
        '
        'rbGridPrint
        '
        Me.rbGridPrint.Caption = "Print Lookup Grid"
        Me.rbGridPrint.Id = 0
        Me.rbGridPrint.ImageIndex = 2
        Me.rbGridPrint.Name = "rbGridPrint"
        '
        'rbGridSave
        '
        Me.rbGridSave.Caption = "Save Grid Layout"
        Me.rbGridSave.Id = 1
        Me.rbGridSave.ImageIndex = 1
        Me.rbGridSave.Name = "rbGridSave"
        '
        'rbGridReset
        '
        Me.rbGridReset.Caption = "Reset Grid Layout"
        Me.rbGridReset.Id = 2
        Me.rbGridReset.ImageIndex = 0
        Me.rbGridReset.Name = "rbGridReset"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Images = Me.smallImages
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.rbGridPrint, Me.rbGridSave, Me.rbGridReset})
        Me.BarManager1.MaxItemId = 3
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(623, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 554)
        Me.barDockControlBottom.Size = New System.Drawing.Size(623, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 554)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(623, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 554)
        '
        'ckFilterRow
        '
        Me.ckFilterRow.Location = New System.Drawing.Point(495, 12)
        Me.ckFilterRow.Name = "ckFilterRow"
        Me.ckFilterRow.Properties.Caption = "Show Filter Row"
        Me.ckFilterRow.Size = New System.Drawing.Size(108, 15)
        Me.ckFilterRow.TabIndex = 71
        '
        'calInstockQty
        '
        Me.calInstockQty.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsInventory, "InStockQty", True))
        Me.calInstockQty.Location = New System.Drawing.Point(112, 256)
        Me.calInstockQty.Name = "calInstockQty"
        Me.calInstockQty.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calInstockQty.Size = New System.Drawing.Size(100, 20)
        Me.calInstockQty.TabIndex = 26
        '
        'cboPartsAccount
        '
        Me.cboPartsAccount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Account", True))
        Me.cboPartsAccount.Location = New System.Drawing.Point(112, 226)
        Me.cboPartsAccount.Name = "cboPartsAccount"
        Me.cboPartsAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPartsAccount.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboPartsAccount.Size = New System.Drawing.Size(192, 20)
        Me.cboPartsAccount.TabIndex = 25
        '
        'grpDetails
        '
        Me.grpDetails.Controls.Add(Me.txtVendor)
        Me.grpDetails.Controls.Add(Me.txtPartNo)
        Me.grpDetails.Controls.Add(Me.txtManufacturer)
        Me.grpDetails.Controls.Add(Me.txtDescription)
        Me.grpDetails.Controls.Add(Me.txtReference)
        Me.grpDetails.Controls.Add(Me.calInstockQty)
        Me.grpDetails.Controls.Add(Me.cboPartsAccount)
        Me.grpDetails.Controls.Add(Me.cboLocation)
        Me.grpDetails.Controls.Add(Me.btnSelectVendor)
        Me.grpDetails.Controls.Add(Me.btnAutoID)
        Me.grpDetails.Controls.Add(Me.btnCheckReference)
        Me.grpDetails.Controls.Add(Me.btnSelectAccount)
        Me.grpDetails.Controls.Add(Me.btnSelectLocation)
        Me.grpDetails.Controls.Add(InStockQtyLabel)
        Me.grpDetails.Controls.Add(lblAccount)
        Me.grpDetails.Controls.Add(LocationLabel)
        Me.grpDetails.Controls.Add(VendorLabel)
        Me.grpDetails.Controls.Add(PartNoLabel)
        Me.grpDetails.Controls.Add(ManufacturerLabel)
        Me.grpDetails.Controls.Add(DescriptionLabel)
        Me.grpDetails.Controls.Add(ReferenceLabel)
        Me.grpDetails.Location = New System.Drawing.Point(18, 20)
        Me.grpDetails.Name = "grpDetails"
        Me.grpDetails.Size = New System.Drawing.Size(387, 295)
        Me.grpDetails.TabIndex = 2
        Me.grpDetails.Text = "Details"
        '
        'cboLocation
        '
        Me.cboLocation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "StorageLocation", True))
        Me.cboLocation.Location = New System.Drawing.Point(112, 196)
        Me.cboLocation.Name = "cboLocation"
        Me.cboLocation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboLocation.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboLocation.Size = New System.Drawing.Size(192, 20)
        Me.cboLocation.TabIndex = 24
        '
        'btnSelectVendor
        '
        Me.btnSelectVendor.Location = New System.Drawing.Point(311, 163)
        Me.btnSelectVendor.Name = "btnSelectVendor"
        Me.btnSelectVendor.Size = New System.Drawing.Size(50, 18)
        ToolTipTitleItem1.Text = "Select Vendors"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Assign a vendor from the contacts database"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnSelectVendor.SuperTip = SuperToolTip1
        Me.btnSelectVendor.TabIndex = 23
        Me.btnSelectVendor.Text = "Select"
        '
        'btnAutoID
        '
        Me.btnAutoID.Location = New System.Drawing.Point(270, 44)
        Me.btnAutoID.Name = "btnAutoID"
        Me.btnAutoID.Size = New System.Drawing.Size(45, 18)
        ToolTipTitleItem2.Text = "Auto Reference"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Create a reference ID based on the description field"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnAutoID.SuperTip = SuperToolTip2
        Me.btnAutoID.TabIndex = 6
        Me.btnAutoID.Text = "Auto"
        '
        'btnCheckReference
        '
        Me.btnCheckReference.Location = New System.Drawing.Point(219, 44)
        Me.btnCheckReference.Name = "btnCheckReference"
        Me.btnCheckReference.Size = New System.Drawing.Size(45, 18)
        ToolTipTitleItem3.Text = "Check Reference"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Checks to see if the supplied reference is unique"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnCheckReference.SuperTip = SuperToolTip3
        Me.btnCheckReference.TabIndex = 5
        Me.btnCheckReference.Text = "Check"
        '
        'btnSelectAccount
        '
        Me.btnSelectAccount.Location = New System.Drawing.Point(310, 228)
        Me.btnSelectAccount.Name = "btnSelectAccount"
        Me.btnSelectAccount.Size = New System.Drawing.Size(51, 18)
        ToolTipTitleItem4.Text = "Select Account"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Select an account from a list"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnSelectAccount.SuperTip = SuperToolTip4
        Me.btnSelectAccount.TabIndex = 20
        Me.btnSelectAccount.Text = "Manage"
        '
        'btnSelectLocation
        '
        Me.btnSelectLocation.Location = New System.Drawing.Point(310, 196)
        Me.btnSelectLocation.Name = "btnSelectLocation"
        Me.btnSelectLocation.Size = New System.Drawing.Size(51, 18)
        ToolTipTitleItem5.Text = "Select Location"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Select a location from a list"
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.btnSelectLocation.SuperTip = SuperToolTip5
        Me.btnSelectLocation.TabIndex = 17
        Me.btnSelectLocation.Text = "Manage"
        '
        'tabDetails
        '
        Me.tabDetails.AutoScroll = True
        Me.tabDetails.Controls.Add(Me.grpInvControl)
        Me.tabDetails.Controls.Add(Me.grpDetails)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Size = New System.Drawing.Size(583, 335)
        Me.tabDetails.Text = "Details"
        '
        'grpInvControl
        '
        Me.grpInvControl.Controls.Add(Me.cboUnitType)
        Me.grpInvControl.Controls.Add(Me.txtUnitPrice)
        Me.grpInvControl.Controls.Add(Me.txtItemUnit)
        Me.grpInvControl.Controls.Add(Me.txtReorderQty)
        Me.grpInvControl.Controls.Add(Me.txtMaxLevel)
        Me.grpInvControl.Controls.Add(Me.txtMinLevel)
        Me.grpInvControl.Controls.Add(UnitPriceLabel)
        Me.grpInvControl.Controls.Add(ItemUnitLabel)
        Me.grpInvControl.Controls.Add(UnitTypeLabel)
        Me.grpInvControl.Controls.Add(ReorderQtyLabel)
        Me.grpInvControl.Controls.Add(MaxLevelLabel)
        Me.grpInvControl.Controls.Add(MinLevelLabel)
        Me.grpInvControl.Location = New System.Drawing.Point(423, 20)
        Me.grpInvControl.Name = "grpInvControl"
        Me.grpInvControl.Size = New System.Drawing.Size(144, 295)
        Me.grpInvControl.TabIndex = 23
        Me.grpInvControl.Text = "Inventory Control"
        '
        'txtItemUnit
        '
        Me.txtItemUnit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsInventory, "ItemUnit", True))
        Me.txtItemUnit.Location = New System.Drawing.Point(17, 205)
        Me.txtItemUnit.Name = "txtItemUnit"
        Me.txtItemUnit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtItemUnit.Size = New System.Drawing.Size(99, 20)
        Me.txtItemUnit.TabIndex = 39
        '
        'txtReorderQty
        '
        Me.txtReorderQty.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsInventory, "Reorder", True))
        Me.txtReorderQty.Location = New System.Drawing.Point(17, 126)
        Me.txtReorderQty.Name = "txtReorderQty"
        Me.txtReorderQty.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtReorderQty.Size = New System.Drawing.Size(99, 20)
        Me.txtReorderQty.TabIndex = 38
        '
        'txtMaxLevel
        '
        Me.txtMaxLevel.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsInventory, "MaxLevel", True))
        Me.txtMaxLevel.Location = New System.Drawing.Point(17, 86)
        Me.txtMaxLevel.Name = "txtMaxLevel"
        Me.txtMaxLevel.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtMaxLevel.Size = New System.Drawing.Size(100, 20)
        Me.txtMaxLevel.TabIndex = 37
        '
        'txtMinLevel
        '
        Me.txtMinLevel.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsInventory, "MinLevel", True))
        Me.txtMinLevel.Location = New System.Drawing.Point(17, 46)
        Me.txtMinLevel.Name = "txtMinLevel"
        Me.txtMinLevel.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtMinLevel.Size = New System.Drawing.Size(100, 20)
        Me.txtMinLevel.TabIndex = 36
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCompareCnt, Me.colParentID, Me.colDate, Me.colContactID, Me.colContactCo, Me.colUnitPrice1, Me.colIsCompatible})
        Me.GridView2.GridControl = Me.gridCompare
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsCustomization.AllowSort = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colCompareCnt
        '
        Me.colCompareCnt.FieldName = "CompareCnt"
        Me.colCompareCnt.Name = "colCompareCnt"
        Me.colCompareCnt.OptionsColumn.AllowEdit = False
        '
        'colParentID
        '
        Me.colParentID.FieldName = "ParentID"
        Me.colParentID.Name = "colParentID"
        Me.colParentID.OptionsColumn.AllowEdit = False
        '
        'colDate
        '
        Me.colDate.Caption = "Date"
        Me.colDate.FieldName = "ActDate"
        Me.colDate.Name = "colDate"
        Me.colDate.OptionsColumn.AllowEdit = False
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 1
        Me.colDate.Width = 281
        '
        'colContactID
        '
        Me.colContactID.FieldName = "ContactID"
        Me.colContactID.Name = "colContactID"
        Me.colContactID.OptionsColumn.AllowEdit = False
        '
        'colContactCo
        '
        Me.colContactCo.Caption = "Company"
        Me.colContactCo.FieldName = "ContactCo"
        Me.colContactCo.Name = "colContactCo"
        Me.colContactCo.OptionsColumn.AllowEdit = False
        Me.colContactCo.Visible = True
        Me.colContactCo.VisibleIndex = 0
        Me.colContactCo.Width = 520
        '
        'colUnitPrice1
        '
        Me.colUnitPrice1.FieldName = "UnitPrice"
        Me.colUnitPrice1.Name = "colUnitPrice1"
        Me.colUnitPrice1.OptionsColumn.AllowEdit = False
        Me.colUnitPrice1.Visible = True
        Me.colUnitPrice1.VisibleIndex = 2
        Me.colUnitPrice1.Width = 282
        '
        'colIsCompatible
        '
        Me.colIsCompatible.FieldName = "IsCompatible"
        Me.colIsCompatible.Name = "colIsCompatible"
        Me.colIsCompatible.OptionsColumn.AllowEdit = False
        '
        'gridCompare
        '
        Me.gridCompare.DataSource = Me.bsParts_Compare
        Me.gridCompare.Location = New System.Drawing.Point(69, 15)
        Me.gridCompare.MainView = Me.GridView2
        Me.gridCompare.Name = "gridCompare"
        Me.gridCompare.Size = New System.Drawing.Size(444, 160)
        Me.gridCompare.TabIndex = 0
        Me.gridCompare.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'bsParts_Compare
        '
        Me.bsParts_Compare.DataMember = "Parts_Compare"
        Me.bsParts_Compare.DataSource = Me.MCMainDataSet
        '
        'dataCompare
        '
        Me.dataCompare.DataSource = Me.bsParts_Compare
        Me.dataCompare.Location = New System.Drawing.Point(69, 181)
        Me.dataCompare.Name = "dataCompare"
        Me.dataCompare.ShowToolTips = True
        Me.dataCompare.Size = New System.Drawing.Size(221, 19)
        Me.dataCompare.TabIndex = 1
        Me.dataCompare.Text = "DataNavigator1"
        '
        'txtComparePrice
        '
        Me.txtComparePrice.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsParts_Compare, "UnitPrice", True))
        Me.txtComparePrice.Location = New System.Drawing.Point(315, 68)
        Me.txtComparePrice.Name = "txtComparePrice"
        Me.txtComparePrice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtComparePrice.Size = New System.Drawing.Size(100, 20)
        Me.txtComparePrice.TabIndex = 6
        '
        'btnCompareVendor
        '
        Me.btnCompareVendor.Location = New System.Drawing.Point(330, 35)
        Me.btnCompareVendor.Name = "btnCompareVendor"
        Me.btnCompareVendor.Size = New System.Drawing.Size(85, 17)
        ToolTipTitleItem6.Text = "Select Vendor"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Select a vendor from the contacts database"
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.btnCompareVendor.SuperTip = SuperToolTip6
        Me.btnCompareVendor.TabIndex = 5
        Me.btnCompareVendor.Text = "Select Vendor"
        '
        'dateCompare
        '
        Me.dateCompare.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsParts_Compare, "ActDate", True))
        Me.dateCompare.EditValue = Nothing
        Me.dateCompare.Location = New System.Drawing.Point(129, 68)
        Me.dateCompare.Name = "dateCompare"
        Me.dateCompare.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateCompare.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateCompare.Size = New System.Drawing.Size(100, 20)
        Me.dateCompare.TabIndex = 4
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(248, 71)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(49, 13)
        Me.LabelControl9.TabIndex = 3
        Me.LabelControl9.Text = "Unit Price:"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(20, 71)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(86, 13)
        Me.LabelControl8.TabIndex = 2
        Me.LabelControl8.Text = "Comparison Date:"
        '
        'txtCompareVendor
        '
        Me.txtCompareVendor.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsParts_Compare, "ContactCo", True))
        Me.txtCompareVendor.Location = New System.Drawing.Point(129, 32)
        Me.txtCompareVendor.Name = "txtCompareVendor"
        Me.txtCompareVendor.Properties.ReadOnly = True
        Me.txtCompareVendor.Size = New System.Drawing.Size(168, 20)
        Me.txtCompareVendor.TabIndex = 1
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(20, 35)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(38, 13)
        Me.LabelControl7.TabIndex = 0
        Me.LabelControl7.Text = "Vendor:"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.txtComparePrice)
        Me.GroupControl2.Controls.Add(Me.btnCompareVendor)
        Me.GroupControl2.Controls.Add(Me.dateCompare)
        Me.GroupControl2.Controls.Add(Me.LabelControl9)
        Me.GroupControl2.Controls.Add(Me.LabelControl8)
        Me.GroupControl2.Controls.Add(Me.txtCompareVendor)
        Me.GroupControl2.Controls.Add(Me.LabelControl7)
        Me.GroupControl2.Location = New System.Drawing.Point(69, 206)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(444, 109)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "Comparison Information"
        '
        'tabCompare
        '
        Me.tabCompare.Controls.Add(Me.GroupControl2)
        Me.tabCompare.Controls.Add(Me.dataCompare)
        Me.tabCompare.Controls.Add(Me.gridCompare)
        Me.tabCompare.Name = "tabCompare"
        Me.tabCompare.Size = New System.Drawing.Size(583, 335)
        Me.tabCompare.Text = "Price Comparisons"
        '
        'tabControl
        '
        Me.tabControl.Location = New System.Drawing.Point(17, 39)
        Me.tabControl.Name = "tabControl"
        Me.tabControl.SelectedTabPage = Me.tabLookup
        Me.tabControl.Size = New System.Drawing.Size(589, 363)
        Me.tabControl.TabIndex = 64
        Me.tabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabLookup, Me.tabDetails, Me.tabCompare})
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.btnUseDefaults)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.btnPartAccount)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.txtUnitCost)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.txtOrderQty)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Controls.Add(Me.txtPartNumber)
        Me.GroupControl1.Controls.Add(Me.txtPartDescription)
        Me.GroupControl1.Controls.Add(Me.cboAccount)
        Me.GroupControl1.Controls.Add(Me.cboPartUnitType)
        Me.GroupControl1.Location = New System.Drawing.Point(19, 403)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(587, 107)
        Me.GroupControl1.TabIndex = 69
        Me.GroupControl1.Text = "Part to be Added"
        '
        'btnUseDefaults
        '
        Me.btnUseDefaults.Location = New System.Drawing.Point(238, 78)
        Me.btnUseDefaults.Name = "btnUseDefaults"
        Me.btnUseDefaults.Size = New System.Drawing.Size(83, 19)
        ToolTipTitleItem7.Text = "Select Account"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Select an account from a list"
        SuperToolTip7.Items.Add(ToolTipTitleItem7)
        SuperToolTip7.Items.Add(ToolTipItem7)
        Me.btnUseDefaults.SuperTip = SuperToolTip7
        Me.btnUseDefaults.TabIndex = 63
        Me.btnUseDefaults.Text = "Get Defaults"
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(15, 78)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(50, 13)
        Me.LabelControl6.TabIndex = 62
        Me.LabelControl6.Text = "Unit Type:"
        '
        'btnPartAccount
        '
        Me.btnPartAccount.Location = New System.Drawing.Point(422, 73)
        Me.btnPartAccount.Name = "btnPartAccount"
        Me.btnPartAccount.Size = New System.Drawing.Size(60, 19)
        ToolTipTitleItem8.Text = "Select Account"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Select an account from a list"
        SuperToolTip8.Items.Add(ToolTipTitleItem8)
        SuperToolTip8.Items.Add(ToolTipItem8)
        Me.btnPartAccount.SuperTip = SuperToolTip8
        Me.btnPartAccount.TabIndex = 60
        Me.btnPartAccount.Text = "Manage"
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(340, 52)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(43, 13)
        Me.LabelControl5.TabIndex = 58
        Me.LabelControl5.Text = "Account:"
        '
        'txtUnitCost
        '
        Me.txtUnitCost.Location = New System.Drawing.Point(238, 52)
        Me.txtUnitCost.Name = "txtUnitCost"
        Me.txtUnitCost.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtUnitCost.Size = New System.Drawing.Size(83, 20)
        Me.txtUnitCost.TabIndex = 57
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(178, 52)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(48, 13)
        Me.LabelControl4.TabIndex = 56
        Me.LabelControl4.Text = "Unit Cost:"
        '
        'txtOrderQty
        '
        Me.txtOrderQty.EditValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.txtOrderQty.Location = New System.Drawing.Point(112, 52)
        Me.txtOrderQty.Name = "txtOrderQty"
        Me.txtOrderQty.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtOrderQty.Size = New System.Drawing.Size(60, 20)
        Me.txtOrderQty.TabIndex = 55
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(15, 52)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl3.TabIndex = 54
        Me.LabelControl3.Text = "Quantity:"
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(340, 26)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(64, 13)
        Me.LabelControl2.TabIndex = 53
        Me.LabelControl2.Text = "Part Number:"
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(15, 26)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(80, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Part Description:"
        '
        'txtPartNumber
        '
        Me.txtPartNumber.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Reference", True))
        Me.txtPartNumber.Location = New System.Drawing.Point(422, 26)
        Me.txtPartNumber.Name = "txtPartNumber"
        Me.txtPartNumber.Size = New System.Drawing.Size(144, 20)
        Me.txtPartNumber.TabIndex = 52
        '
        'txtPartDescription
        '
        Me.txtPartDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Description", True))
        Me.txtPartDescription.Location = New System.Drawing.Point(112, 26)
        Me.txtPartDescription.Name = "txtPartDescription"
        Me.txtPartDescription.Properties.MaxLength = 75
        Me.txtPartDescription.Size = New System.Drawing.Size(209, 20)
        Me.txtPartDescription.TabIndex = 0
        '
        'cboAccount
        '
        Me.cboAccount.Location = New System.Drawing.Point(422, 52)
        Me.cboAccount.Name = "cboAccount"
        Me.cboAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAccount.Size = New System.Drawing.Size(144, 20)
        Me.cboAccount.TabIndex = 59
        '
        'cboPartUnitType
        '
        Me.cboPartUnitType.Location = New System.Drawing.Point(112, 78)
        Me.cboPartUnitType.Name = "cboPartUnitType"
        Me.cboPartUnitType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPartUnitType.Size = New System.Drawing.Size(117, 20)
        Me.cboPartUnitType.TabIndex = 61
        '
        'btnAccept
        '
        Me.btnAccept.ImageIndex = 1
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(359, 516)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(99, 32)
        ToolTipTitleItem9.Text = "Select"
        ToolTipItem9.LeftIndent = 6
        ToolTipItem9.Text = "Select and insert the selected item"
        SuperToolTip9.Items.Add(ToolTipTitleItem9)
        SuperToolTip9.Items.Add(ToolTipItem9)
        Me.btnAccept.SuperTip = SuperToolTip9
        Me.btnAccept.TabIndex = 67
        Me.btnAccept.Text = "Select"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "Bearing_Bottle_32h.png")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.ImageIndex = 2
        Me.Label1.ImageList = Me.LargeImages
        Me.Label1.Location = New System.Drawing.Point(28, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(294, 29)
        Me.Label1.TabIndex = 65
        Me.Label1.Text = "      Parts and Inventory"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(486, 516)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(99, 32)
        ToolTipTitleItem10.Text = "Cancel"
        ToolTipItem10.LeftIndent = 6
        ToolTipItem10.Text = "Cancel and close without inserting"
        SuperToolTip10.Items.Add(ToolTipTitleItem10)
        SuperToolTip10.Items.Add(ToolTipItem10)
        Me.btnCancel.SuperTip = SuperToolTip10
        Me.btnCancel.TabIndex = 68
        Me.btnCancel.Text = "Cancel"
        '
        'dataParts
        '
        Me.dataParts.DataSource = Me.bsInventory
        Me.dataParts.Location = New System.Drawing.Point(19, 528)
        Me.dataParts.Name = "dataParts"
        Me.dataParts.ShowToolTips = True
        Me.dataParts.Size = New System.Drawing.Size(241, 19)
        Me.dataParts.TabIndex = 66
        Me.dataParts.Text = "DataNavigator1"
        Me.dataParts.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.End
        '
        'taInventory
        '
        Me.taInventory.ClearBeforeFill = True
        '
        'taParts_Compare
        '
        Me.taParts_Compare.ClearBeforeFill = True
        '
        'frmAddPart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(623, 554)
        Me.ControlBox = False
        Me.Controls.Add(Me.ckActiveOnly)
        Me.Controls.Add(Me.ckFilterRow)
        Me.Controls.Add(Me.tabControl)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.dataParts)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmAddPart"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Parts and Inventory"
        CType(Me.txtUnitPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridInventory, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabLookup.ResumeLayout(False)
        CType(Me.cboUnitType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckActiveOnly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVendor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtManufacturer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReference.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridPopupMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckFilterRow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calInstockQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPartsAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDetails.ResumeLayout(False)
        Me.grpDetails.PerformLayout()
        CType(Me.cboLocation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDetails.ResumeLayout(False)
        CType(Me.grpInvControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpInvControl.ResumeLayout(False)
        Me.grpInvControl.PerformLayout()
        CType(Me.txtItemUnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReorderQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMaxLevel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtMinLevel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridCompare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsParts_Compare, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtComparePrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateCompare.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateCompare.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCompareVendor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        Me.tabCompare.ResumeLayout(False)
        CType(Me.tabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabControl.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtUnitCost.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtOrderQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartNumber.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPartDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboAccount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPartUnitType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
