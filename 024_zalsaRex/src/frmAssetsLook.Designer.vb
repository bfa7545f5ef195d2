<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmAssetsLook
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim ManufacturerLabel As System.Windows.Forms.Label
        Dim MeterValueLabel As System.Windows.Forms.Label
        Dim SerialNoLabel As System.Windows.Forms.Label
        Dim ModelNoLabel As System.Windows.Forms.Label
        Dim ClassificationLabel As System.Windows.Forms.Label
        Dim LocationLabel As System.Windows.Forms.Label
        Dim DescriptionLabel As System.Windows.Forms.Label
        Dim ReferenceLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmAssetsLook))
        Me.tabLookup = New DevExpress.XtraTab.XtraTabPage()
        Me.gridAssets = New DevExpress.XtraGrid.GridControl()
        Me.bsAssets = New System.Windows.Forms.BindingSource()
        Me.MCMainDataSet = New zalsaRex.MCMainDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colEquipID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssignedTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBuilding = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInService = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colManufacturer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendorName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMeterValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colServiceDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWarrantyInfo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEquipPic = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClientCnt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBarCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModelNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSerialNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAppraisedValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAppDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPicture = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMeterType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEquipType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRoom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSafetyInsID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpecial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsSub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParentName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParentCnt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSelected = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmployID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendorID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLicYear = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLicenseNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPropertyName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLeaseID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGrpTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPurchaseType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPurchaseCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBuyVendor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBuyVendorID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPONumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAppType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSalvageValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLifeTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCurrentStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateSold = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSalesPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsVehicle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlateNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPurchaseDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAttach1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAttach2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAttach3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBarcodeText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassification = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLeaseCompany = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLeaseEnd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLeaseStart = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLicRenewal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLicState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOwnership = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPropertyID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUseMeter = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVehicleNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWarrantyEnd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWarrantyStart = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.smallImages = New System.Windows.Forms.ImageList()
        Me.MeterValueTextBox = New System.Windows.Forms.TextBox()
        Me.lblCurrentRecord = New System.Windows.Forms.Label()
        Me.dataEquipment = New DevExpress.XtraEditors.DataNavigator()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.SerialNoTextBox = New System.Windows.Forms.TextBox()
        Me.ckFilterRow = New DevExpress.XtraEditors.CheckEdit()
        Me.ModelNoTextBox = New System.Windows.Forms.TextBox()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.LargeImages = New System.Windows.Forms.ImageList()
        Me.TabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.cboClassification = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboManufacturer = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboLocation = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnAutoID = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCheckReference = New DevExpress.XtraEditors.SimpleButton()
        Me.ckInService = New System.Windows.Forms.CheckBox()
        Me.txtDescription = New System.Windows.Forms.TextBox()
        Me.txtReference = New System.Windows.Forms.TextBox()
        Me.ckInserviceOnly = New DevExpress.XtraEditors.CheckEdit()
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.taEquipment = New zalsaRex.MCMainDataSetTableAdapters.EquipmentTableAdapter()
        Me.GridPopupMenu = New DevExpress.XtraBars.PopupMenu()
        Me.rbGridPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGridSave = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGridReset = New DevExpress.XtraBars.BarButtonItem()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        ManufacturerLabel = New System.Windows.Forms.Label()
        MeterValueLabel = New System.Windows.Forms.Label()
        SerialNoLabel = New System.Windows.Forms.Label()
        ModelNoLabel = New System.Windows.Forms.Label()
        ClassificationLabel = New System.Windows.Forms.Label()
        LocationLabel = New System.Windows.Forms.Label()
        DescriptionLabel = New System.Windows.Forms.Label()
        ReferenceLabel = New System.Windows.Forms.Label()
        Me.tabLookup.SuspendLayout()
        CType(Me.gridAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.ckFilterRow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabDetails.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.cboClassification.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboManufacturer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboLocation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckInserviceOnly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridPopupMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ManufacturerLabel
        '
        ManufacturerLabel.AutoSize = True
        ManufacturerLabel.Location = New System.Drawing.Point(78, 103)
        ManufacturerLabel.Name = "ManufacturerLabel"
        ManufacturerLabel.Size = New System.Drawing.Size(76, 13)
        ManufacturerLabel.TabIndex = 10
        ManufacturerLabel.Text = "Manufacturer:"
        '
        'MeterValueLabel
        '
        MeterValueLabel.AutoSize = True
        MeterValueLabel.Location = New System.Drawing.Point(78, 211)
        MeterValueLabel.Name = "MeterValueLabel"
        MeterValueLabel.Size = New System.Drawing.Size(68, 13)
        MeterValueLabel.TabIndex = 20
        MeterValueLabel.Text = "Meter Value:"
        '
        'SerialNoLabel
        '
        SerialNoLabel.AutoSize = True
        SerialNoLabel.Location = New System.Drawing.Point(77, 184)
        SerialNoLabel.Name = "SerialNoLabel"
        SerialNoLabel.Size = New System.Drawing.Size(53, 13)
        SerialNoLabel.TabIndex = 18
        SerialNoLabel.Text = "Serial No:"
        '
        'ModelNoLabel
        '
        ModelNoLabel.AutoSize = True
        ModelNoLabel.Location = New System.Drawing.Point(77, 157)
        ModelNoLabel.Name = "ModelNoLabel"
        ModelNoLabel.Size = New System.Drawing.Size(55, 13)
        ModelNoLabel.TabIndex = 16
        ModelNoLabel.Text = "Model No:"
        '
        'ClassificationLabel
        '
        ClassificationLabel.AutoSize = True
        ClassificationLabel.Location = New System.Drawing.Point(77, 130)
        ClassificationLabel.Name = "ClassificationLabel"
        ClassificationLabel.Size = New System.Drawing.Size(73, 13)
        ClassificationLabel.TabIndex = 13
        ClassificationLabel.Text = "Classification:"
        '
        'LocationLabel
        '
        LocationLabel.AutoSize = True
        LocationLabel.Location = New System.Drawing.Point(77, 76)
        LocationLabel.Name = "LocationLabel"
        LocationLabel.Size = New System.Drawing.Size(51, 13)
        LocationLabel.TabIndex = 7
        LocationLabel.Text = "Location:"
        '
        'DescriptionLabel
        '
        DescriptionLabel.AutoSize = True
        DescriptionLabel.Location = New System.Drawing.Point(78, 49)
        DescriptionLabel.Name = "DescriptionLabel"
        DescriptionLabel.Size = New System.Drawing.Size(64, 13)
        DescriptionLabel.TabIndex = 5
        DescriptionLabel.Text = "Description:"
        '
        'ReferenceLabel
        '
        ReferenceLabel.AutoSize = True
        ReferenceLabel.Location = New System.Drawing.Point(77, 22)
        ReferenceLabel.Name = "ReferenceLabel"
        ReferenceLabel.Size = New System.Drawing.Size(61, 13)
        ReferenceLabel.TabIndex = 1
        ReferenceLabel.Text = "Reference:"
        '
        'tabLookup
        '
        Me.tabLookup.Controls.Add(Me.gridAssets)
        Me.tabLookup.Name = "tabLookup"
        Me.tabLookup.Size = New System.Drawing.Size(707, 292)
        Me.tabLookup.Text = "Lookup"
        '
        'gridAssets
        '
        Me.gridAssets.DataMember = Nothing
        Me.gridAssets.DataSource = Me.bsAssets
        Me.gridAssets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridAssets.Location = New System.Drawing.Point(0, 0)
        Me.gridAssets.MainView = Me.GridView1
        Me.gridAssets.Name = "gridAssets"
        Me.gridAssets.Size = New System.Drawing.Size(707, 292)
        Me.gridAssets.TabIndex = 0
        Me.gridAssets.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'bsAssets
        '
        Me.bsAssets.DataMember = "Equipment"
        Me.bsAssets.DataSource = Me.MCMainDataSet
        '
        'MCMainDataSet
        '
        Me.MCMainDataSet.DataSetName = "MCMainDataSet"
        Me.MCMainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colEquipID, Me.colDescription, Me.colLocation, Me.colAssignedTo, Me.colBuilding, Me.colInService, Me.colManufacturer, Me.colVendorName, Me.colMeterValue, Me.colServiceDate, Me.colWarrantyInfo, Me.colEquipPic, Me.colClientCnt, Me.colNotes, Me.colBarCode, Me.colModelNo, Me.colSerialNo, Me.colAssetNo, Me.colReference, Me.colCost, Me.colAppraisedValue, Me.colAppDate, Me.colPicture, Me.colMeterType, Me.colEquipType, Me.colRoom, Me.colSafetyInsID, Me.colSpecial, Me.colIsSub, Me.colParentName, Me.colParentCnt, Me.colSelected, Me.colEmployID, Me.colVendorID, Me.colLicYear, Me.colLicenseNo, Me.colPropertyName, Me.colLeaseID, Me.colGrpTitle, Me.colPurchaseType, Me.colPurchaseCost, Me.colBuyVendor, Me.colBuyVendorID, Me.colPONumber, Me.colAppType, Me.colSalvageValue, Me.colLifeTime, Me.colCurrentStatus, Me.colDateSold, Me.colSalesPrice, Me.colIsVehicle, Me.colPlateNo, Me.colPurchaseDate, Me.colAccount, Me.colAttach1, Me.colAttach2, Me.colAttach3, Me.colBarcodeText, Me.colClassification, Me.colLeaseCompany, Me.colLeaseEnd, Me.colLeaseStart, Me.colLicRenewal, Me.colLicState, Me.colOwnership, Me.colPropertyID, Me.colUseMeter, Me.colUser1, Me.colUser2, Me.colUser3, Me.colUser4, Me.colUser5, Me.colUser6, Me.colUser7, Me.colUser8, Me.colVehicleNotes, Me.colWarrantyEnd, Me.colWarrantyStart})
        Me.GridView1.GridControl = Me.gridAssets
        Me.GridView1.Name = "GridView1"
        '
        'colEquipID
        '
        Me.colEquipID.FieldName = "EquipID"
        Me.colEquipID.Name = "colEquipID"
        Me.colEquipID.OptionsColumn.AllowEdit = False
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 0
        Me.colDescription.Width = 316
        '
        'colLocation
        '
        Me.colLocation.FieldName = "Location"
        Me.colLocation.Name = "colLocation"
        Me.colLocation.OptionsColumn.AllowEdit = False
        Me.colLocation.Visible = True
        Me.colLocation.VisibleIndex = 4
        Me.colLocation.Width = 194
        '
        'colAssignedTo
        '
        Me.colAssignedTo.FieldName = "AssignedTo"
        Me.colAssignedTo.Name = "colAssignedTo"
        Me.colAssignedTo.OptionsColumn.AllowEdit = False
        '
        'colBuilding
        '
        Me.colBuilding.FieldName = "Building"
        Me.colBuilding.Name = "colBuilding"
        Me.colBuilding.OptionsColumn.AllowEdit = False
        '
        'colInService
        '
        Me.colInService.FieldName = "InService"
        Me.colInService.Name = "colInService"
        Me.colInService.OptionsColumn.AllowEdit = False
        '
        'colManufacturer
        '
        Me.colManufacturer.FieldName = "Manufacturer"
        Me.colManufacturer.Name = "colManufacturer"
        Me.colManufacturer.OptionsColumn.AllowEdit = False
        Me.colManufacturer.Visible = True
        Me.colManufacturer.VisibleIndex = 3
        Me.colManufacturer.Width = 191
        '
        'colVendorName
        '
        Me.colVendorName.FieldName = "VendorName"
        Me.colVendorName.Name = "colVendorName"
        Me.colVendorName.OptionsColumn.AllowEdit = False
        '
        'colMeterValue
        '
        Me.colMeterValue.FieldName = "MeterValue"
        Me.colMeterValue.Name = "colMeterValue"
        Me.colMeterValue.OptionsColumn.AllowEdit = False
        '
        'colServiceDate
        '
        Me.colServiceDate.FieldName = "ServiceDate"
        Me.colServiceDate.Name = "colServiceDate"
        Me.colServiceDate.OptionsColumn.AllowEdit = False
        '
        'colWarrantyInfo
        '
        Me.colWarrantyInfo.FieldName = "WarrantyInfo"
        Me.colWarrantyInfo.Name = "colWarrantyInfo"
        Me.colWarrantyInfo.OptionsColumn.AllowEdit = False
        '
        'colEquipPic
        '
        Me.colEquipPic.FieldName = "EquipPic"
        Me.colEquipPic.Name = "colEquipPic"
        Me.colEquipPic.OptionsColumn.AllowEdit = False
        '
        'colClientCnt
        '
        Me.colClientCnt.FieldName = "ClientCnt"
        Me.colClientCnt.Name = "colClientCnt"
        Me.colClientCnt.OptionsColumn.AllowEdit = False
        '
        'colNotes
        '
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        Me.colNotes.OptionsColumn.AllowEdit = False
        '
        'colBarCode
        '
        Me.colBarCode.FieldName = "BarCode"
        Me.colBarCode.Name = "colBarCode"
        Me.colBarCode.OptionsColumn.AllowEdit = False
        '
        'colModelNo
        '
        Me.colModelNo.FieldName = "ModelNo"
        Me.colModelNo.Name = "colModelNo"
        Me.colModelNo.OptionsColumn.AllowEdit = False
        Me.colModelNo.Visible = True
        Me.colModelNo.VisibleIndex = 2
        Me.colModelNo.Width = 191
        '
        'colSerialNo
        '
        Me.colSerialNo.FieldName = "SerialNo"
        Me.colSerialNo.Name = "colSerialNo"
        Me.colSerialNo.OptionsColumn.AllowEdit = False
        '
        'colAssetNo
        '
        Me.colAssetNo.FieldName = "AssetNo"
        Me.colAssetNo.Name = "colAssetNo"
        Me.colAssetNo.OptionsColumn.AllowEdit = False
        '
        'colReference
        '
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.OptionsColumn.AllowEdit = False
        Me.colReference.Visible = True
        Me.colReference.VisibleIndex = 1
        Me.colReference.Width = 191
        '
        'colCost
        '
        Me.colCost.FieldName = "Cost"
        Me.colCost.Name = "colCost"
        Me.colCost.OptionsColumn.AllowEdit = False
        '
        'colAppraisedValue
        '
        Me.colAppraisedValue.FieldName = "AppraisedValue"
        Me.colAppraisedValue.Name = "colAppraisedValue"
        Me.colAppraisedValue.OptionsColumn.AllowEdit = False
        '
        'colAppDate
        '
        Me.colAppDate.FieldName = "AppDate"
        Me.colAppDate.Name = "colAppDate"
        Me.colAppDate.OptionsColumn.AllowEdit = False
        '
        'colPicture
        '
        Me.colPicture.FieldName = "Picture"
        Me.colPicture.Name = "colPicture"
        Me.colPicture.OptionsColumn.AllowEdit = False
        '
        'colMeterType
        '
        Me.colMeterType.FieldName = "MeterType"
        Me.colMeterType.Name = "colMeterType"
        Me.colMeterType.OptionsColumn.AllowEdit = False
        '
        'colEquipType
        '
        Me.colEquipType.FieldName = "EquipType"
        Me.colEquipType.Name = "colEquipType"
        Me.colEquipType.OptionsColumn.AllowEdit = False
        '
        'colRoom
        '
        Me.colRoom.FieldName = "Room"
        Me.colRoom.Name = "colRoom"
        Me.colRoom.OptionsColumn.AllowEdit = False
        '
        'colSafetyInsID
        '
        Me.colSafetyInsID.FieldName = "SafetyInsID"
        Me.colSafetyInsID.Name = "colSafetyInsID"
        Me.colSafetyInsID.OptionsColumn.AllowEdit = False
        '
        'colSpecial
        '
        Me.colSpecial.FieldName = "Special"
        Me.colSpecial.Name = "colSpecial"
        Me.colSpecial.OptionsColumn.AllowEdit = False
        '
        'colIsSub
        '
        Me.colIsSub.FieldName = "IsSub"
        Me.colIsSub.Name = "colIsSub"
        Me.colIsSub.OptionsColumn.AllowEdit = False
        '
        'colParentName
        '
        Me.colParentName.FieldName = "ParentName"
        Me.colParentName.Name = "colParentName"
        Me.colParentName.OptionsColumn.AllowEdit = False
        '
        'colParentCnt
        '
        Me.colParentCnt.FieldName = "ParentCnt"
        Me.colParentCnt.Name = "colParentCnt"
        Me.colParentCnt.OptionsColumn.AllowEdit = False
        '
        'colSelected
        '
        Me.colSelected.FieldName = "Selected"
        Me.colSelected.Name = "colSelected"
        Me.colSelected.OptionsColumn.AllowEdit = False
        '
        'colEmployID
        '
        Me.colEmployID.FieldName = "EmployID"
        Me.colEmployID.Name = "colEmployID"
        Me.colEmployID.OptionsColumn.AllowEdit = False
        '
        'colVendorID
        '
        Me.colVendorID.FieldName = "VendorID"
        Me.colVendorID.Name = "colVendorID"
        Me.colVendorID.OptionsColumn.AllowEdit = False
        '
        'colLicYear
        '
        Me.colLicYear.FieldName = "LicYear"
        Me.colLicYear.Name = "colLicYear"
        Me.colLicYear.OptionsColumn.AllowEdit = False
        '
        'colLicenseNo
        '
        Me.colLicenseNo.FieldName = "LicenseNo"
        Me.colLicenseNo.Name = "colLicenseNo"
        Me.colLicenseNo.OptionsColumn.AllowEdit = False
        '
        'colPropertyName
        '
        Me.colPropertyName.FieldName = "PropertyName"
        Me.colPropertyName.Name = "colPropertyName"
        Me.colPropertyName.OptionsColumn.AllowEdit = False
        '
        'colLeaseID
        '
        Me.colLeaseID.FieldName = "LeaseID"
        Me.colLeaseID.Name = "colLeaseID"
        Me.colLeaseID.OptionsColumn.AllowEdit = False
        '
        'colGrpTitle
        '
        Me.colGrpTitle.FieldName = "GrpTitle"
        Me.colGrpTitle.Name = "colGrpTitle"
        Me.colGrpTitle.OptionsColumn.AllowEdit = False
        '
        'colPurchaseType
        '
        Me.colPurchaseType.FieldName = "PurchaseType"
        Me.colPurchaseType.Name = "colPurchaseType"
        Me.colPurchaseType.OptionsColumn.AllowEdit = False
        '
        'colPurchaseCost
        '
        Me.colPurchaseCost.FieldName = "PurchaseCost"
        Me.colPurchaseCost.Name = "colPurchaseCost"
        Me.colPurchaseCost.OptionsColumn.AllowEdit = False
        '
        'colBuyVendor
        '
        Me.colBuyVendor.FieldName = "BuyVendor"
        Me.colBuyVendor.Name = "colBuyVendor"
        Me.colBuyVendor.OptionsColumn.AllowEdit = False
        '
        'colBuyVendorID
        '
        Me.colBuyVendorID.FieldName = "BuyVendorID"
        Me.colBuyVendorID.Name = "colBuyVendorID"
        Me.colBuyVendorID.OptionsColumn.AllowEdit = False
        '
        'colPONumber
        '
        Me.colPONumber.FieldName = "PONumber"
        Me.colPONumber.Name = "colPONumber"
        Me.colPONumber.OptionsColumn.AllowEdit = False
        '
        'colAppType
        '
        Me.colAppType.FieldName = "AppType"
        Me.colAppType.Name = "colAppType"
        Me.colAppType.OptionsColumn.AllowEdit = False
        '
        'colSalvageValue
        '
        Me.colSalvageValue.FieldName = "SalvageValue"
        Me.colSalvageValue.Name = "colSalvageValue"
        Me.colSalvageValue.OptionsColumn.AllowEdit = False
        '
        'colLifeTime
        '
        Me.colLifeTime.FieldName = "LifeTime"
        Me.colLifeTime.Name = "colLifeTime"
        Me.colLifeTime.OptionsColumn.AllowEdit = False
        '
        'colCurrentStatus
        '
        Me.colCurrentStatus.FieldName = "CurrentStatus"
        Me.colCurrentStatus.Name = "colCurrentStatus"
        Me.colCurrentStatus.OptionsColumn.AllowEdit = False
        '
        'colDateSold
        '
        Me.colDateSold.FieldName = "DateSold"
        Me.colDateSold.Name = "colDateSold"
        Me.colDateSold.OptionsColumn.AllowEdit = False
        '
        'colSalesPrice
        '
        Me.colSalesPrice.FieldName = "SalesPrice"
        Me.colSalesPrice.Name = "colSalesPrice"
        Me.colSalesPrice.OptionsColumn.AllowEdit = False
        '
        'colIsVehicle
        '
        Me.colIsVehicle.FieldName = "IsVehicle"
        Me.colIsVehicle.Name = "colIsVehicle"
        Me.colIsVehicle.OptionsColumn.AllowEdit = False
        '
        'colPlateNo
        '
        Me.colPlateNo.FieldName = "PlateNo"
        Me.colPlateNo.Name = "colPlateNo"
        Me.colPlateNo.OptionsColumn.AllowEdit = False
        '
        'colPurchaseDate
        '
        Me.colPurchaseDate.FieldName = "PurchaseDate"
        Me.colPurchaseDate.Name = "colPurchaseDate"
        Me.colPurchaseDate.OptionsColumn.AllowEdit = False
        '
        'colAccount
        '
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        Me.colAccount.OptionsColumn.AllowEdit = False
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
        'colAttach3
        '
        Me.colAttach3.FieldName = "Attach3"
        Me.colAttach3.Name = "colAttach3"
        Me.colAttach3.OptionsColumn.AllowEdit = False
        '
        'colBarcodeText
        '
        Me.colBarcodeText.FieldName = "BarcodeText"
        Me.colBarcodeText.Name = "colBarcodeText"
        Me.colBarcodeText.OptionsColumn.AllowEdit = False
        '
        'colClassification
        '
        Me.colClassification.FieldName = "Classification"
        Me.colClassification.Name = "colClassification"
        Me.colClassification.OptionsColumn.AllowEdit = False
        '
        'colLeaseCompany
        '
        Me.colLeaseCompany.FieldName = "LeaseCompany"
        Me.colLeaseCompany.Name = "colLeaseCompany"
        Me.colLeaseCompany.OptionsColumn.AllowEdit = False
        '
        'colLeaseEnd
        '
        Me.colLeaseEnd.FieldName = "LeaseEnd"
        Me.colLeaseEnd.Name = "colLeaseEnd"
        Me.colLeaseEnd.OptionsColumn.AllowEdit = False
        '
        'colLeaseStart
        '
        Me.colLeaseStart.FieldName = "LeaseStart"
        Me.colLeaseStart.Name = "colLeaseStart"
        Me.colLeaseStart.OptionsColumn.AllowEdit = False
        '
        'colLicRenewal
        '
        Me.colLicRenewal.FieldName = "LicRenewal"
        Me.colLicRenewal.Name = "colLicRenewal"
        Me.colLicRenewal.OptionsColumn.AllowEdit = False
        '
        'colLicState
        '
        Me.colLicState.FieldName = "LicState"
        Me.colLicState.Name = "colLicState"
        Me.colLicState.OptionsColumn.AllowEdit = False
        '
        'colOwnership
        '
        Me.colOwnership.FieldName = "Ownership"
        Me.colOwnership.Name = "colOwnership"
        Me.colOwnership.OptionsColumn.AllowEdit = False
        '
        'colPropertyID
        '
        Me.colPropertyID.FieldName = "PropertyID"
        Me.colPropertyID.Name = "colPropertyID"
        Me.colPropertyID.OptionsColumn.AllowEdit = False
        '
        'colUseMeter
        '
        Me.colUseMeter.FieldName = "UseMeter"
        Me.colUseMeter.Name = "colUseMeter"
        Me.colUseMeter.OptionsColumn.AllowEdit = False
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
        'colVehicleNotes
        '
        Me.colVehicleNotes.FieldName = "VehicleNotes"
        Me.colVehicleNotes.Name = "colVehicleNotes"
        Me.colVehicleNotes.OptionsColumn.AllowEdit = False
        '
        'colWarrantyEnd
        '
        Me.colWarrantyEnd.FieldName = "WarrantyEnd"
        Me.colWarrantyEnd.Name = "colWarrantyEnd"
        Me.colWarrantyEnd.OptionsColumn.AllowEdit = False
        '
        'colWarrantyStart
        '
        Me.colWarrantyStart.FieldName = "WarrantyStart"
        Me.colWarrantyStart.Name = "colWarrantyStart"
        Me.colWarrantyStart.OptionsColumn.AllowEdit = False
        '
        'smallImages
        '
        Me.smallImages.ImageStream = CType(resources.GetObject("smallImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.smallImages.TransparentColor = System.Drawing.Color.Transparent
        Me.smallImages.Images.SetKeyName(0, "table_reset16h.png")
        Me.smallImages.Images.SetKeyName(1, "table_save16h.png")
        Me.smallImages.Images.SetKeyName(2, "tablePrint16.png")
        '
        'MeterValueTextBox
        '
        Me.MeterValueTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "MeterValue", True))
        Me.MeterValueTextBox.Location = New System.Drawing.Point(201, 209)
        Me.MeterValueTextBox.Name = "MeterValueTextBox"
        Me.MeterValueTextBox.Size = New System.Drawing.Size(89, 21)
        Me.MeterValueTextBox.TabIndex = 21
        '
        'lblCurrentRecord
        '
        Me.lblCurrentRecord.AutoSize = True
        Me.lblCurrentRecord.Location = New System.Drawing.Point(9, 4)
        Me.lblCurrentRecord.Name = "lblCurrentRecord"
        Me.lblCurrentRecord.Size = New System.Drawing.Size(97, 13)
        Me.lblCurrentRecord.TabIndex = 0
        Me.lblCurrentRecord.Text = "No Current Record"
        '
        'dataEquipment
        '
        Me.dataEquipment.DataSource = Me.bsAssets
        Me.dataEquipment.Location = New System.Drawing.Point(15, 367)
        Me.dataEquipment.Name = "dataEquipment"
        Me.dataEquipment.Size = New System.Drawing.Size(241, 24)
        Me.dataEquipment.TabIndex = 52
        Me.dataEquipment.Text = "DataNavigator1"
        Me.dataEquipment.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.[End]
        Me.dataEquipment.TextStringFormat = "Rec {0} of {1}"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.lblCurrentRecord)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 412)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(738, 22)
        Me.PanelControl2.TabIndex = 57
        '
        'SerialNoTextBox
        '
        Me.SerialNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "SerialNo", True))
        Me.SerialNoTextBox.Location = New System.Drawing.Point(201, 182)
        Me.SerialNoTextBox.Name = "SerialNoTextBox"
        Me.SerialNoTextBox.Size = New System.Drawing.Size(219, 21)
        Me.SerialNoTextBox.TabIndex = 19
        '
        'ckFilterRow
        '
        Me.ckFilterRow.EditValue = True
        Me.ckFilterRow.Location = New System.Drawing.Point(512, 9)
        Me.ckFilterRow.Name = "ckFilterRow"
        Me.ckFilterRow.Properties.Caption = "Show Filter Row"
        Me.ckFilterRow.Size = New System.Drawing.Size(108, 15)
        Me.ckFilterRow.TabIndex = 59
        '
        'ModelNoTextBox
        '
        Me.ModelNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "ModelNo", True))
        Me.ModelNoTextBox.Location = New System.Drawing.Point(201, 155)
        Me.ModelNoTextBox.Name = "ModelNoTextBox"
        Me.ModelNoTextBox.Size = New System.Drawing.Size(219, 21)
        Me.ModelNoTextBox.TabIndex = 17
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(621, 367)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(99, 32)
        Me.btnCancel.TabIndex = 54
        Me.btnCancel.Text = "Cancel"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "vista_projectmanagment_manufacturing_32h.png")
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(12, 41)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabLookup
        Me.TabControl1.Size = New System.Drawing.Size(713, 320)
        Me.TabControl1.TabIndex = 55
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabLookup, Me.tabDetails})
        '
        'tabDetails
        '
        Me.tabDetails.AutoScroll = True
        Me.tabDetails.Controls.Add(Me.PanelControl1)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Size = New System.Drawing.Size(707, 292)
        Me.tabDetails.Text = "Details"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.cboClassification)
        Me.PanelControl1.Controls.Add(Me.cboManufacturer)
        Me.PanelControl1.Controls.Add(Me.cboLocation)
        Me.PanelControl1.Controls.Add(ManufacturerLabel)
        Me.PanelControl1.Controls.Add(Me.btnAutoID)
        Me.PanelControl1.Controls.Add(Me.btnCheckReference)
        Me.PanelControl1.Controls.Add(Me.ckInService)
        Me.PanelControl1.Controls.Add(MeterValueLabel)
        Me.PanelControl1.Controls.Add(Me.MeterValueTextBox)
        Me.PanelControl1.Controls.Add(SerialNoLabel)
        Me.PanelControl1.Controls.Add(Me.SerialNoTextBox)
        Me.PanelControl1.Controls.Add(ModelNoLabel)
        Me.PanelControl1.Controls.Add(Me.ModelNoTextBox)
        Me.PanelControl1.Controls.Add(ClassificationLabel)
        Me.PanelControl1.Controls.Add(LocationLabel)
        Me.PanelControl1.Controls.Add(DescriptionLabel)
        Me.PanelControl1.Controls.Add(Me.txtDescription)
        Me.PanelControl1.Controls.Add(ReferenceLabel)
        Me.PanelControl1.Controls.Add(Me.txtReference)
        Me.PanelControl1.Location = New System.Drawing.Point(83, 20)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(524, 257)
        Me.PanelControl1.TabIndex = 0
        '
        'cboClassification
        '
        Me.cboClassification.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Classification", True))
        Me.cboClassification.Location = New System.Drawing.Point(201, 126)
        Me.cboClassification.Name = "cboClassification"
        Me.cboClassification.Properties.AllowDropDownWhenReadOnly = DevExpress.Utils.DefaultBoolean.[True]
        Me.cboClassification.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboClassification.Properties.MaxLength = 30
        Me.cboClassification.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboClassification.Size = New System.Drawing.Size(219, 20)
        Me.cboClassification.TabIndex = 24
        '
        'cboManufacturer
        '
        Me.cboManufacturer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Manufacturer", True))
        Me.cboManufacturer.Location = New System.Drawing.Point(201, 100)
        Me.cboManufacturer.Name = "cboManufacturer"
        Me.cboManufacturer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboManufacturer.Properties.MaxLength = 40
        Me.cboManufacturer.Size = New System.Drawing.Size(220, 20)
        Me.cboManufacturer.TabIndex = 23
        '
        'cboLocation
        '
        Me.cboLocation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Location", True))
        Me.cboLocation.Location = New System.Drawing.Point(201, 74)
        Me.cboLocation.Name = "cboLocation"
        Me.cboLocation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboLocation.Properties.MaxLength = 30
        Me.cboLocation.Size = New System.Drawing.Size(219, 20)
        Me.cboLocation.TabIndex = 22
        '
        'btnAutoID
        '
        Me.btnAutoID.Location = New System.Drawing.Point(377, 23)
        Me.btnAutoID.Name = "btnAutoID"
        Me.btnAutoID.Size = New System.Drawing.Size(45, 18)
        Me.btnAutoID.TabIndex = 4
        Me.btnAutoID.Text = "Auto"
        '
        'btnCheckReference
        '
        Me.btnCheckReference.Location = New System.Drawing.Point(326, 23)
        Me.btnCheckReference.Name = "btnCheckReference"
        Me.btnCheckReference.Size = New System.Drawing.Size(45, 18)
        Me.btnCheckReference.TabIndex = 3
        Me.btnCheckReference.Text = "Check"
        '
        'ckInService
        '
        Me.ckInService.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsAssets, "InService", True))
        Me.ckInService.Location = New System.Drawing.Point(318, 209)
        Me.ckInService.Name = "ckInService"
        Me.ckInService.Size = New System.Drawing.Size(104, 24)
        Me.ckInService.TabIndex = 0
        Me.ckInService.Text = "In Service"
        Me.ckInService.UseVisualStyleBackColor = True
        '
        'txtDescription
        '
        Me.txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Description", True))
        Me.txtDescription.Location = New System.Drawing.Point(201, 47)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(219, 21)
        Me.txtDescription.TabIndex = 6
        '
        'txtReference
        '
        Me.txtReference.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Reference", True))
        Me.txtReference.Location = New System.Drawing.Point(201, 20)
        Me.txtReference.Name = "txtReference"
        Me.txtReference.Size = New System.Drawing.Size(117, 21)
        Me.txtReference.TabIndex = 2
        '
        'ckInserviceOnly
        '
        Me.ckInserviceOnly.EditValue = True
        Me.ckInserviceOnly.Location = New System.Drawing.Point(377, 9)
        Me.ckInserviceOnly.Name = "ckInserviceOnly"
        Me.ckInserviceOnly.Properties.Caption = "In-Service Only"
        Me.ckInserviceOnly.Size = New System.Drawing.Size(111, 15)
        Me.ckInserviceOnly.TabIndex = 58
        '
        'btnAccept
        '
        Me.btnAccept.ImageIndex = 1
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(486, 367)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(99, 32)
        Me.btnAccept.TabIndex = 53
        Me.btnAccept.Text = "Select"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.ImageIndex = 2
        Me.Label1.ImageList = Me.LargeImages
        Me.Label1.Location = New System.Drawing.Point(10, 1)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(318, 29)
        Me.Label1.TabIndex = 56
        Me.Label1.Text = "      Equipment and Assets"
        '
        'taEquipment
        '
        Me.taEquipment.ClearBeforeFill = True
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
        Me.barDockControlTop.Size = New System.Drawing.Size(738, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 434)
        Me.barDockControlBottom.Size = New System.Drawing.Size(738, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 434)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(738, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 434)
        '
        'frmAssetsLook
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(738, 434)
        Me.ControlBox = False
        Me.Controls.Add(Me.dataEquipment)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.ckFilterRow)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ckInserviceOnly)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmAssetsLook"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Equipment and Assets "
        Me.tabLookup.ResumeLayout(False)
        CType(Me.gridAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.ckFilterRow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabDetails.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.cboClassification.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboManufacturer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboLocation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckInserviceOnly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridPopupMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tabLookup As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gridAssets As DevExpress.XtraGrid.GridControl
    Friend WithEvents bsAssets As System.Windows.Forms.BindingSource
    Friend WithEvents MCMainDataSet As zalsaRex.MCMainDataSet
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents smallImages As System.Windows.Forms.ImageList
    Friend WithEvents MeterValueTextBox As System.Windows.Forms.TextBox
    Friend WithEvents lblCurrentRecord As System.Windows.Forms.Label
    Friend WithEvents dataEquipment As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents SerialNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ckFilterRow As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ModelNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents TabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabDetails As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents cboClassification As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboManufacturer As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboLocation As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnAutoID As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCheckReference As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ckInService As System.Windows.Forms.CheckBox
    Friend WithEvents txtDescription As System.Windows.Forms.TextBox
    Friend WithEvents txtReference As System.Windows.Forms.TextBox
    Friend WithEvents ckInserviceOnly As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents taEquipment As zalsaRex.MCMainDataSetTableAdapters.EquipmentTableAdapter
    Friend WithEvents GridPopupMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents rbGridPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbGridSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbGridReset As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents colEquipID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLocation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssignedTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBuilding As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInService As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colManufacturer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendorName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMeterValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colServiceDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWarrantyInfo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEquipPic As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClientCnt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBarCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModelNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSerialNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReference As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAppraisedValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAppDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPicture As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMeterType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEquipType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRoom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSafetyInsID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpecial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsSub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParentName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParentCnt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSelected As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmployID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendorID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLicYear As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLicenseNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPropertyName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLeaseID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGrpTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPurchaseType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPurchaseCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBuyVendor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBuyVendorID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPONumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAppType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSalvageValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLifeTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCurrentStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateSold As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSalesPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsVehicle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlateNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPurchaseDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAttach1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAttach2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAttach3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBarcodeText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassification As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLeaseCompany As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLeaseEnd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLeaseStart As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLicRenewal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLicState As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOwnership As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPropertyID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUseMeter As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVehicleNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWarrantyEnd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWarrantyStart As DevExpress.XtraGrid.Columns.GridColumn
End Class
