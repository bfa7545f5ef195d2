<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPartsLook
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim UnitPriceLabel As System.Windows.Forms.Label
        Dim ItemUnitLabel As System.Windows.Forms.Label
        Dim UnitTypeLabel As System.Windows.Forms.Label
        Dim ReorderQtyLabel As System.Windows.Forms.Label
        Dim MaxLevelLabel As System.Windows.Forms.Label
        Dim MinLevelLabel As System.Windows.Forms.Label
        Dim InStockQtyLabel As System.Windows.Forms.Label
        Dim ClassificationLabel As System.Windows.Forms.Label
        Dim LocationLabel As System.Windows.Forms.Label
        Dim VendorLabel As System.Windows.Forms.Label
        Dim PartNoLabel As System.Windows.Forms.Label
        Dim ManufacturerLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim ReferenceLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmPartsLook))
        Me.cboClassifications = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.bsInventory = New System.Windows.Forms.BindingSource(Me.components)
        Me.MCMainDataSet = New zalsaRex.MCMainDataSet()
        Me.cboLocation = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnCheckReference = New DevExpress.XtraEditors.SimpleButton()
        Me.calcUnitPrice = New DevExpress.XtraEditors.CalcEdit()
        Me.calcItemsUnit = New DevExpress.XtraEditors.CalcEdit()
        Me.calcReorderQty = New DevExpress.XtraEditors.CalcEdit()
        Me.calcMaxLevel = New DevExpress.XtraEditors.CalcEdit()
        Me.calcMinLevel = New DevExpress.XtraEditors.CalcEdit()
        Me.cboUnitType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnAutoID = New DevExpress.XtraEditors.SimpleButton()
        Me.grpInvControl = New DevExpress.XtraEditors.GroupControl()
        Me.grpDetails = New DevExpress.XtraEditors.GroupControl()
        Me.txtInStockQty = New System.Windows.Forms.TextBox()
        Me.txtVendor = New System.Windows.Forms.TextBox()
        Me.txtPartNo = New System.Windows.Forms.TextBox()
        Me.txtManufacturer = New System.Windows.Forms.TextBox()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.txtReference = New System.Windows.Forms.TextBox()
        Me.tabDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.smallImages = New System.Windows.Forms.ImageList(Me.components)
        Me.rbGridPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGridSave = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGridReset = New DevExpress.XtraBars.BarButtonItem()
        Me.GridPopupMenu = New DevExpress.XtraBars.PopupMenu(Me.components)
        Me.ckActiveOnly = New DevExpress.XtraEditors.CheckEdit()
        Me.ckFilterRow = New DevExpress.XtraEditors.CheckEdit()
        Me.dataInventory = New DevExpress.XtraEditors.DataNavigator()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.gridInventory = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colPartCnt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEquipID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colManufacturer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpecs = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartPic = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStorage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEquipment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiskName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMinLevel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaxLevel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendorCnt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReorder = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTemp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInStockQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPicture = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemsUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLastPurchase = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartPict = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLastActivity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colActivityType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClass = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSellPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOnOrder = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAttach1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAttach2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSelected = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscontinued = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabLookup = New DevExpress.XtraTab.XtraTabPage()
        Me.lblCurrentRecord = New System.Windows.Forms.Label()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.tabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.taInventory = New zalsaRex.MCMainDataSetTableAdapters.InventoryTableAdapter()
        UnitPriceLabel = New System.Windows.Forms.Label()
        ItemUnitLabel = New System.Windows.Forms.Label()
        UnitTypeLabel = New System.Windows.Forms.Label()
        ReorderQtyLabel = New System.Windows.Forms.Label()
        MaxLevelLabel = New System.Windows.Forms.Label()
        MinLevelLabel = New System.Windows.Forms.Label()
        InStockQtyLabel = New System.Windows.Forms.Label()
        ClassificationLabel = New System.Windows.Forms.Label()
        LocationLabel = New System.Windows.Forms.Label()
        VendorLabel = New System.Windows.Forms.Label()
        PartNoLabel = New System.Windows.Forms.Label()
        ManufacturerLabel = New System.Windows.Forms.Label()
        DescriptionLabel = New System.Windows.Forms.Label()
        ReferenceLabel = New System.Windows.Forms.Label()
        CType(Me.cboClassifications.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboLocation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcUnitPrice.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcItemsUnit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcReorderQty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcMaxLevel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcMinLevel.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboUnitType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpInvControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpInvControl.SuspendLayout()
        CType(Me.grpDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpDetails.SuspendLayout()
        Me.tabDetails.SuspendLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridPopupMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckActiveOnly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckFilterRow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabLookup.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.tabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabControl.SuspendLayout()
        Me.SuspendLayout()
        '
        'UnitPriceLabel
        '
        UnitPriceLabel.AutoSize = True
        UnitPriceLabel.Location = New System.Drawing.Point(14, 232)
        UnitPriceLabel.Name = "UnitPriceLabel"
        UnitPriceLabel.Size = New System.Drawing.Size(56, 13)
        UnitPriceLabel.TabIndex = 34
        UnitPriceLabel.Text = "Unit Price:"
        '
        'ItemUnitLabel
        '
        ItemUnitLabel.AutoSize = True
        ItemUnitLabel.Location = New System.Drawing.Point(14, 192)
        ItemUnitLabel.Name = "ItemUnitLabel"
        ItemUnitLabel.Size = New System.Drawing.Size(71, 13)
        ItemUnitLabel.TabIndex = 32
        ItemUnitLabel.Text = "Items in Unit:"
        '
        'UnitTypeLabel
        '
        UnitTypeLabel.AutoSize = True
        UnitTypeLabel.Location = New System.Drawing.Point(14, 152)
        UnitTypeLabel.Name = "UnitTypeLabel"
        UnitTypeLabel.Size = New System.Drawing.Size(57, 13)
        UnitTypeLabel.TabIndex = 30
        UnitTypeLabel.Text = "Unit Type:"
        '
        'ReorderQtyLabel
        '
        ReorderQtyLabel.AutoSize = True
        ReorderQtyLabel.Location = New System.Drawing.Point(14, 112)
        ReorderQtyLabel.Name = "ReorderQtyLabel"
        ReorderQtyLabel.Size = New System.Drawing.Size(71, 13)
        ReorderQtyLabel.TabIndex = 28
        ReorderQtyLabel.Text = "Reorder Qty:"
        '
        'MaxLevelLabel
        '
        MaxLevelLabel.AutoSize = True
        MaxLevelLabel.Location = New System.Drawing.Point(14, 72)
        MaxLevelLabel.Name = "MaxLevelLabel"
        MaxLevelLabel.Size = New System.Drawing.Size(59, 13)
        MaxLevelLabel.TabIndex = 26
        MaxLevelLabel.Text = "Max Level:"
        '
        'MinLevelLabel
        '
        MinLevelLabel.AutoSize = True
        MinLevelLabel.Location = New System.Drawing.Point(14, 32)
        MinLevelLabel.Name = "MinLevelLabel"
        MinLevelLabel.Size = New System.Drawing.Size(55, 13)
        MinLevelLabel.TabIndex = 24
        MinLevelLabel.Text = "Min Level:"
        '
        'InStockQtyLabel
        '
        InStockQtyLabel.AutoSize = True
        InStockQtyLabel.Location = New System.Drawing.Point(20, 259)
        InStockQtyLabel.Name = "InStockQtyLabel"
        InStockQtyLabel.Size = New System.Drawing.Size(71, 13)
        InStockQtyLabel.TabIndex = 21
        InStockQtyLabel.Text = "In Stock Qty:"
        '
        'ClassificationLabel
        '
        ClassificationLabel.AutoSize = True
        ClassificationLabel.Location = New System.Drawing.Point(18, 227)
        ClassificationLabel.Name = "ClassificationLabel"
        ClassificationLabel.Size = New System.Drawing.Size(73, 13)
        ClassificationLabel.TabIndex = 18
        ClassificationLabel.Text = "Classification:"
        '
        'LocationLabel
        '
        LocationLabel.AutoSize = True
        LocationLabel.Location = New System.Drawing.Point(18, 195)
        LocationLabel.Name = "LocationLabel"
        LocationLabel.Size = New System.Drawing.Size(51, 13)
        LocationLabel.TabIndex = 15
        LocationLabel.Text = "Location:"
        '
        'VendorLabel
        '
        VendorLabel.AutoSize = True
        VendorLabel.Location = New System.Drawing.Point(18, 163)
        VendorLabel.Name = "VendorLabel"
        VendorLabel.Size = New System.Drawing.Size(45, 13)
        VendorLabel.TabIndex = 13
        VendorLabel.Text = "Vendor:"
        '
        'PartNoLabel
        '
        PartNoLabel.AutoSize = True
        PartNoLabel.Location = New System.Drawing.Point(18, 131)
        PartNoLabel.Name = "PartNoLabel"
        PartNoLabel.Size = New System.Drawing.Size(47, 13)
        PartNoLabel.TabIndex = 11
        PartNoLabel.Text = "Part No:"
        '
        'ManufacturerLabel
        '
        ManufacturerLabel.AutoSize = True
        ManufacturerLabel.Location = New System.Drawing.Point(18, 102)
        ManufacturerLabel.Name = "ManufacturerLabel"
        ManufacturerLabel.Size = New System.Drawing.Size(76, 13)
        ManufacturerLabel.TabIndex = 9
        ManufacturerLabel.Text = "Manufacturer:"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Location = New System.Drawing.Point(18, 72)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(64, 13)
        DescriptionLabel.TabIndex = 7
        DescriptionLabel.Text = "Description:"
        '
        'ReferenceLabel
        '
        ReferenceLabel.AutoSize = True
        ReferenceLabel.Location = New System.Drawing.Point(20, 43)
        ReferenceLabel.Name = "ReferenceLabel"
        ReferenceLabel.Size = New System.Drawing.Size(61, 13)
        ReferenceLabel.TabIndex = 3
        ReferenceLabel.Text = "Reference:"
        '
        'cboClassifications
        '
        Me.cboClassifications.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Classification", True))
        Me.cboClassifications.Location = New System.Drawing.Point(116, 225)
        Me.cboClassifications.Name = "cboClassifications"
        Me.cboClassifications.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboClassifications.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboClassifications.Size = New System.Drawing.Size(188, 20)
        Me.cboClassifications.TabIndex = 24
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
        'cboLocation
        '
        Me.cboLocation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "StorageLocation", True))
        Me.cboLocation.Location = New System.Drawing.Point(115, 192)
        Me.cboLocation.Name = "cboLocation"
        Me.cboLocation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboLocation.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboLocation.Size = New System.Drawing.Size(188, 20)
        Me.cboLocation.TabIndex = 23
        '
        'btnCheckReference
        '
        Me.btnCheckReference.Location = New System.Drawing.Point(219, 44)
        Me.btnCheckReference.Name = "btnCheckReference"
        Me.btnCheckReference.Size = New System.Drawing.Size(45, 18)
        Me.btnCheckReference.TabIndex = 5
        Me.btnCheckReference.Text = "Check"
        '
        'calcUnitPrice
        '
        Me.calcUnitPrice.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsInventory, "UnitPrice", True))
        Me.calcUnitPrice.Location = New System.Drawing.Point(17, 257)
        Me.calcUnitPrice.Name = "calcUnitPrice"
        Me.calcUnitPrice.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcUnitPrice.Size = New System.Drawing.Size(100, 20)
        Me.calcUnitPrice.TabIndex = 41
        '
        'calcItemsUnit
        '
        Me.calcItemsUnit.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsInventory, "ItemUnit", True))
        Me.calcItemsUnit.Location = New System.Drawing.Point(17, 209)
        Me.calcItemsUnit.Name = "calcItemsUnit"
        Me.calcItemsUnit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcItemsUnit.Size = New System.Drawing.Size(100, 20)
        Me.calcItemsUnit.TabIndex = 40
        '
        'calcReorderQty
        '
        Me.calcReorderQty.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsInventory, "Reorder", True))
        Me.calcReorderQty.Location = New System.Drawing.Point(17, 129)
        Me.calcReorderQty.Name = "calcReorderQty"
        Me.calcReorderQty.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcReorderQty.Size = New System.Drawing.Size(100, 20)
        Me.calcReorderQty.TabIndex = 39
        '
        'calcMaxLevel
        '
        Me.calcMaxLevel.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsInventory, "MaxLevel", True))
        Me.calcMaxLevel.Location = New System.Drawing.Point(17, 89)
        Me.calcMaxLevel.Name = "calcMaxLevel"
        Me.calcMaxLevel.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcMaxLevel.Size = New System.Drawing.Size(100, 20)
        Me.calcMaxLevel.TabIndex = 38
        '
        'calcMinLevel
        '
        Me.calcMinLevel.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsInventory, "MinLevel", True))
        Me.calcMinLevel.Location = New System.Drawing.Point(17, 49)
        Me.calcMinLevel.Name = "calcMinLevel"
        Me.calcMinLevel.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcMinLevel.Size = New System.Drawing.Size(100, 20)
        Me.calcMinLevel.TabIndex = 37
        '
        'cboUnitType
        '
        Me.cboUnitType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "UnitType", True))
        Me.cboUnitType.Location = New System.Drawing.Point(17, 170)
        Me.cboUnitType.Name = "cboUnitType"
        Me.cboUnitType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboUnitType.Size = New System.Drawing.Size(99, 20)
        Me.cboUnitType.TabIndex = 36
        '
        'btnAutoID
        '
        Me.btnAutoID.Location = New System.Drawing.Point(270, 44)
        Me.btnAutoID.Name = "btnAutoID"
        Me.btnAutoID.Size = New System.Drawing.Size(45, 18)
        Me.btnAutoID.TabIndex = 6
        Me.btnAutoID.Text = "Auto"
        '
        'grpInvControl
        '
        Me.grpInvControl.Controls.Add(Me.calcUnitPrice)
        Me.grpInvControl.Controls.Add(Me.calcItemsUnit)
        Me.grpInvControl.Controls.Add(Me.calcReorderQty)
        Me.grpInvControl.Controls.Add(Me.calcMaxLevel)
        Me.grpInvControl.Controls.Add(Me.calcMinLevel)
        Me.grpInvControl.Controls.Add(Me.cboUnitType)
        Me.grpInvControl.Controls.Add(UnitPriceLabel)
        Me.grpInvControl.Controls.Add(ItemUnitLabel)
        Me.grpInvControl.Controls.Add(UnitTypeLabel)
        Me.grpInvControl.Controls.Add(ReorderQtyLabel)
        Me.grpInvControl.Controls.Add(MaxLevelLabel)
        Me.grpInvControl.Controls.Add(MinLevelLabel)
        Me.grpInvControl.Location = New System.Drawing.Point(402, 30)
        Me.grpInvControl.Name = "grpInvControl"
        Me.grpInvControl.Size = New System.Drawing.Size(139, 295)
        Me.grpInvControl.TabIndex = 23
        Me.grpInvControl.Text = "Inventory Control"
        '
        'grpDetails
        '
        Me.grpDetails.Controls.Add(Me.cboClassifications)
        Me.grpDetails.Controls.Add(Me.cboLocation)
        Me.grpDetails.Controls.Add(Me.btnAutoID)
        Me.grpDetails.Controls.Add(Me.btnCheckReference)
        Me.grpDetails.Controls.Add(InStockQtyLabel)
        Me.grpDetails.Controls.Add(Me.txtInStockQty)
        Me.grpDetails.Controls.Add(ClassificationLabel)
        Me.grpDetails.Controls.Add(LocationLabel)
        Me.grpDetails.Controls.Add(VendorLabel)
        Me.grpDetails.Controls.Add(Me.txtVendor)
        Me.grpDetails.Controls.Add(PartNoLabel)
        Me.grpDetails.Controls.Add(Me.txtPartNo)
        Me.grpDetails.Controls.Add(ManufacturerLabel)
        Me.grpDetails.Controls.Add(Me.txtManufacturer)
        Me.grpDetails.Controls.Add(DescriptionLabel)
        Me.grpDetails.Controls.Add(Me.txtDescription)
        Me.grpDetails.Controls.Add(ReferenceLabel)
        Me.grpDetails.Controls.Add(Me.txtReference)
        Me.grpDetails.Location = New System.Drawing.Point(37, 30)
        Me.grpDetails.Name = "grpDetails"
        Me.grpDetails.Size = New System.Drawing.Size(344, 295)
        Me.grpDetails.TabIndex = 2
        Me.grpDetails.Text = "Details"
        '
        'txtInStockQty
        '
        Me.txtInStockQty.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "InStockQty", True))
        Me.txtInStockQty.Location = New System.Drawing.Point(113, 257)
        Me.txtInStockQty.Name = "txtInStockQty"
        Me.txtInStockQty.Size = New System.Drawing.Size(100, 21)
        Me.txtInStockQty.TabIndex = 22
        '
        'txtVendor
        '
        Me.txtVendor.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Vendor", True))
        Me.txtVendor.Location = New System.Drawing.Point(112, 161)
        Me.txtVendor.Name = "txtVendor"
        Me.txtVendor.Size = New System.Drawing.Size(192, 21)
        Me.txtVendor.TabIndex = 14
        '
        'txtPartNo
        '
        Me.txtPartNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "PartNo", True))
        Me.txtPartNo.Location = New System.Drawing.Point(112, 129)
        Me.txtPartNo.Name = "txtPartNo"
        Me.txtPartNo.Size = New System.Drawing.Size(192, 21)
        Me.txtPartNo.TabIndex = 12
        '
        'txtManufacturer
        '
        Me.txtManufacturer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Manufacturer", True))
        Me.txtManufacturer.Location = New System.Drawing.Point(112, 100)
        Me.txtManufacturer.Name = "txtManufacturer"
        Me.txtManufacturer.Size = New System.Drawing.Size(192, 21)
        Me.txtManufacturer.TabIndex = 10
        '
        'txtDescription
        '
        Me.txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Description", True))
        Me.txtDescription.Location = New System.Drawing.Point(112, 70)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(192, 21)
        Me.txtDescription.TabIndex = 8
        '
        'txtReference
        '
        Me.txtReference.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Reference", True))
        Me.txtReference.Location = New System.Drawing.Point(112, 41)
        Me.txtReference.Name = "txtReference"
        Me.txtReference.Size = New System.Drawing.Size(101, 21)
        Me.txtReference.TabIndex = 4
        '
        'tabDetails
        '
        Me.tabDetails.AutoScroll = True
        Me.tabDetails.Controls.Add(Me.grpInvControl)
        Me.tabDetails.Controls.Add(Me.grpDetails)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Size = New System.Drawing.Size(583, 347)
        Me.tabDetails.Text = "Details"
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
        Me.barDockControlTop.Size = New System.Drawing.Size(612, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 495)
        Me.barDockControlBottom.Size = New System.Drawing.Size(612, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 495)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(612, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 495)
        '
        'smallImages
        '
        Me.smallImages.ImageStream = CType(resources.GetObject("smallImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.smallImages.TransparentColor = System.Drawing.Color.Transparent
        Me.smallImages.Images.SetKeyName(0, "table_reset16h.png")
        Me.smallImages.Images.SetKeyName(1, "table_save16h.png")
        Me.smallImages.Images.SetKeyName(2, "tablePrint16.png")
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
        'GridPopupMenu
        '
        Me.GridPopupMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridSave), New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridReset)})
        Me.GridPopupMenu.Manager = Me.BarManager1
        Me.GridPopupMenu.Name = "GridPopupMenu"
        '
        'ckActiveOnly
        '
        Me.ckActiveOnly.EditValue = True
        Me.ckActiveOnly.Location = New System.Drawing.Point(345, 17)
        Me.ckActiveOnly.Name = "ckActiveOnly"
        Me.ckActiveOnly.Properties.Caption = "Show Active Only"
        Me.ckActiveOnly.Size = New System.Drawing.Size(111, 15)
        Me.ckActiveOnly.TabIndex = 66
        '
        'ckFilterRow
        '
        Me.ckFilterRow.Location = New System.Drawing.Point(483, 17)
        Me.ckFilterRow.Name = "ckFilterRow"
        Me.ckFilterRow.Properties.Caption = "Show Filter Row"
        Me.ckFilterRow.Size = New System.Drawing.Size(108, 15)
        Me.ckFilterRow.TabIndex = 67
        '
        'dataInventory
        '
        Me.dataInventory.DataSource = Me.bsInventory
        Me.dataInventory.Location = New System.Drawing.Point(12, 430)
        Me.dataInventory.Name = "dataInventory"
        Me.dataInventory.Size = New System.Drawing.Size(241, 24)
        Me.dataInventory.TabIndex = 63
        Me.dataInventory.Text = "DataNavigator1"
        Me.dataInventory.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.End
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.ImageIndex = 2
        Me.Label1.ImageList = Me.LargeImages
        Me.Label1.Location = New System.Drawing.Point(23, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(294, 29)
        Me.Label1.TabIndex = 61
        Me.Label1.Text = "      Parts and Inventory"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "Bearing_Bottle_32.png")
        '
        'btnAccept
        '
        Me.btnAccept.ImageIndex = 1
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(357, 430)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(99, 32)
        Me.btnAccept.TabIndex = 64
        Me.btnAccept.Text = "Select"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(498, 430)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(99, 32)
        Me.btnCancel.TabIndex = 65
        Me.btnCancel.Text = "Cancel"
        '
        'gridInventory
        '
        Me.gridInventory.DataSource = Me.bsInventory
        Me.gridInventory.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridInventory.Location = New System.Drawing.Point(0, 0)
        Me.gridInventory.MainView = Me.GridView1
        Me.gridInventory.Name = "gridInventory"
        Me.gridInventory.Size = New System.Drawing.Size(583, 347)
        Me.gridInventory.TabIndex = 1
        Me.gridInventory.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colPartCnt, Me.colEquipID, Me.colPartID, Me.colDescription, Me.colManufacturer, Me.colPartNo, Me.colSpecs, Me.colPartPic, Me.colVendor, Me.colStorage, Me.colEquipment, Me.colDiskName, Me.colUnitPrice, Me.colMinLevel, Me.colMaxLevel, Me.colVendorCnt, Me.colReorder, Me.colUnitType, Me.colTemp, Me.colInStockQty, Me.colNotes, Me.colPicture, Me.colItemsUnit, Me.colLastPurchase, Me.colPartPict, Me.colLastActivity, Me.colActivityType, Me.colClass, Me.colAccount, Me.colSellPrice, Me.colOnOrder, Me.colAttach1, Me.colAttach2, Me.colSelected, Me.colDiscontinued})
        Me.GridView1.GridControl = Me.gridInventory
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDescription, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colPartCnt
        '
        Me.colPartCnt.FieldName = "PartCnt"
        Me.colPartCnt.Name = "colPartCnt"
        Me.colPartCnt.OptionsColumn.AllowEdit = False
        '
        'colEquipID
        '
        Me.colEquipID.FieldName = "EquipID"
        Me.colEquipID.Name = "colEquipID"
        Me.colEquipID.OptionsColumn.AllowEdit = False
        '
        'colPartID
        '
        Me.colPartID.Caption = "Reference"
        Me.colPartID.FieldName = "Reference"
        Me.colPartID.Name = "colPartID"
        Me.colPartID.OptionsColumn.AllowEdit = False
        Me.colPartID.Visible = True
        Me.colPartID.VisibleIndex = 0
        Me.colPartID.Width = 70
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 1
        Me.colDescription.Width = 177
        '
        'colManufacturer
        '
        Me.colManufacturer.FieldName = "Manufacturer"
        Me.colManufacturer.Name = "colManufacturer"
        Me.colManufacturer.OptionsColumn.AllowEdit = False
        Me.colManufacturer.Visible = True
        Me.colManufacturer.VisibleIndex = 2
        Me.colManufacturer.Width = 125
        '
        'colPartNo
        '
        Me.colPartNo.FieldName = "PartNo"
        Me.colPartNo.Name = "colPartNo"
        Me.colPartNo.OptionsColumn.AllowEdit = False
        Me.colPartNo.Visible = True
        Me.colPartNo.VisibleIndex = 3
        Me.colPartNo.Width = 94
        '
        'colSpecs
        '
        Me.colSpecs.FieldName = "Specs"
        Me.colSpecs.Name = "colSpecs"
        Me.colSpecs.OptionsColumn.AllowEdit = False
        '
        'colPartPic
        '
        Me.colPartPic.FieldName = "PartPic"
        Me.colPartPic.Name = "colPartPic"
        Me.colPartPic.OptionsColumn.AllowEdit = False
        '
        'colVendor
        '
        Me.colVendor.FieldName = "Vendor"
        Me.colVendor.Name = "colVendor"
        Me.colVendor.OptionsColumn.AllowEdit = False
        '
        'colStorage
        '
        Me.colStorage.Caption = "Location"
        Me.colStorage.FieldName = "Storage"
        Me.colStorage.Name = "colStorage"
        Me.colStorage.OptionsColumn.AllowEdit = False
        Me.colStorage.Visible = True
        Me.colStorage.VisibleIndex = 4
        Me.colStorage.Width = 92
        '
        'colEquipment
        '
        Me.colEquipment.FieldName = "EquipmentName"
        Me.colEquipment.Name = "colEquipment"
        Me.colEquipment.OptionsColumn.AllowEdit = False
        '
        'colDiskName
        '
        Me.colDiskName.FieldName = "DiskName"
        Me.colDiskName.Name = "colDiskName"
        Me.colDiskName.OptionsColumn.AllowEdit = False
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
        'colVendorCnt
        '
        Me.colVendorCnt.FieldName = "VendorCnt"
        Me.colVendorCnt.Name = "colVendorCnt"
        Me.colVendorCnt.OptionsColumn.AllowEdit = False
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
        'colPicture
        '
        Me.colPicture.FieldName = "Picture"
        Me.colPicture.Name = "colPicture"
        Me.colPicture.OptionsColumn.AllowEdit = False
        '
        'colItemsUnit
        '
        Me.colItemsUnit.FieldName = "ItemsUnit"
        Me.colItemsUnit.Name = "colItemsUnit"
        Me.colItemsUnit.OptionsColumn.AllowEdit = False
        '
        'colLastPurchase
        '
        Me.colLastPurchase.FieldName = "LastPurchase"
        Me.colLastPurchase.Name = "colLastPurchase"
        Me.colLastPurchase.OptionsColumn.AllowEdit = False
        '
        'colPartPict
        '
        Me.colPartPict.FieldName = "PartPict"
        Me.colPartPict.Name = "colPartPict"
        Me.colPartPict.OptionsColumn.AllowEdit = False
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
        'colClass
        '
        Me.colClass.Caption = "Classification"
        Me.colClass.FieldName = "Class"
        Me.colClass.Name = "colClass"
        Me.colClass.OptionsColumn.AllowEdit = False
        Me.colClass.Visible = True
        Me.colClass.VisibleIndex = 5
        Me.colClass.Width = 131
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
        'colDiscontinued
        '
        Me.colDiscontinued.FieldName = "Discontinued"
        Me.colDiscontinued.Name = "colDiscontinued"
        Me.colDiscontinued.OptionsColumn.AllowEdit = False
        '
        'tabLookup
        '
        Me.tabLookup.Controls.Add(Me.gridInventory)
        Me.tabLookup.Name = "tabLookup"
        Me.tabLookup.Size = New System.Drawing.Size(583, 347)
        Me.tabLookup.Text = "Lookup"
        '
        'lblCurrentRecord
        '
        Me.lblCurrentRecord.AutoSize = True
        Me.lblCurrentRecord.Location = New System.Drawing.Point(10, 5)
        Me.lblCurrentRecord.Name = "lblCurrentRecord"
        Me.lblCurrentRecord.Size = New System.Drawing.Size(97, 13)
        Me.lblCurrentRecord.TabIndex = 0
        Me.lblCurrentRecord.Text = "No Current Record"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.lblCurrentRecord)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 473)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(612, 22)
        Me.PanelControl2.TabIndex = 62
        '
        'tabControl
        '
        Me.tabControl.Location = New System.Drawing.Point(12, 38)
        Me.tabControl.Name = "tabControl"
        Me.tabControl.SelectedTabPage = Me.tabLookup
        Me.tabControl.Size = New System.Drawing.Size(589, 375)
        Me.tabControl.TabIndex = 60
        Me.tabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabLookup, Me.tabDetails})
        '
        'taInventory
        '
        Me.taInventory.ClearBeforeFill = True
        '
        'frmPartsLook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(612, 495)
        Me.ControlBox = False
        Me.Controls.Add(Me.ckActiveOnly)
        Me.Controls.Add(Me.ckFilterRow)
        Me.Controls.Add(Me.dataInventory)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.tabControl)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmPartsLook"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Parts and Inventory"
        CType(Me.cboClassifications.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboLocation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcUnitPrice.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcItemsUnit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcReorderQty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcMaxLevel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcMinLevel.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUnitType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpInvControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpInvControl.ResumeLayout(False)
        Me.grpInvControl.PerformLayout()
        CType(Me.grpDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpDetails.ResumeLayout(False)
        Me.grpDetails.PerformLayout()
        Me.tabDetails.ResumeLayout(False)
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridPopupMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckActiveOnly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckFilterRow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabLookup.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.tabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabControl.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cboClassifications As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents bsInventory As System.Windows.Forms.BindingSource
    Friend WithEvents cboLocation As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnCheckReference As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents calcUnitPrice As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents calcItemsUnit As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents calcReorderQty As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents calcMaxLevel As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents calcMinLevel As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents cboUnitType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnAutoID As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grpInvControl As DevExpress.XtraEditors.GroupControl
    Friend WithEvents colDiscontinued As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSelected As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAttach2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAttach1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOnOrder As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSellPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents grpDetails As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtInStockQty As System.Windows.Forms.TextBox
    Friend WithEvents txtVendor As System.Windows.Forms.TextBox
    Friend WithEvents txtPartNo As System.Windows.Forms.TextBox
    Friend WithEvents txtManufacturer As System.Windows.Forms.TextBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtReference As System.Windows.Forms.TextBox
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClass As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tabDetails As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents colLastActivity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents ckActiveOnly As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckFilterRow As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dataInventory As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblCurrentRecord As System.Windows.Forms.Label
    Friend WithEvents tabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabLookup As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gridInventory As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colPartCnt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEquipID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPartID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colManufacturer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPartNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpecs As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPartPic As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStorage As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEquipment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDiskName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinLevel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMaxLevel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendorCnt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReorder As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTemp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInStockQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPicture As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemsUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLastPurchase As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPartPict As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colActivityType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents smallImages As System.Windows.Forms.ImageList
    Friend WithEvents rbGridPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbGridSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbGridReset As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridPopupMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents MCMainDataSet As zalsaRex.MCMainDataSet
    Friend WithEvents taInventory As zalsaRex.MCMainDataSetTableAdapters.InventoryTableAdapter
End Class
