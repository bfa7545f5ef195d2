Partial Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentOwnershipWarrantyAndLookupGrid()
        lblSafetyIns.Size = New System.Drawing.Size(339, 24)
        lblSafetyIns.Text = "Safety Instructions"
        lblSafetyIns.TextSize = New System.Drawing.Size(92, 13)
        lblVendor.Control = Me.txtVendor
        lblVendor.CustomizationFormText = "Vendor"
        lblVendor.Location = New System.Drawing.Point(0, 72)
        lblVendor.Name = "lblVendor"
        lblVendor.Size = New System.Drawing.Size(339, 24)
        lblVendor.Text = "Vendor"
        lblVendor.TextSize = New System.Drawing.Size(92, 13)
        lblSpecialField.Control = Me.cboSpecialField
        lblSpecialField.CustomizationFormText = "Special Field"
        lblSpecialField.Location = New System.Drawing.Point(0, 96)
        lblSpecialField.Name = "lblSpecialField"
        lblSpecialField.Size = New System.Drawing.Size(339, 30)
        lblSpecialField.Text = "Special Field"
        lblSpecialField.TextSize = New System.Drawing.Size(92, 13)
        LayoutControlItem6.Control = Me.ckUseMeters
        LayoutControlItem6.CustomizationFormText = "LayoutControlItem6"
        LayoutControlItem6.Location = New System.Drawing.Point(220, 0)
        LayoutControlItem6.Name = "LayoutControlItem6"
        LayoutControlItem6.Size = New System.Drawing.Size(264, 24)
        LayoutControlItem6.Text = "LayoutControlItem6"
        LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem6.TextToControlDistance = 0
        LayoutControlItem6.TextVisible = False
        LayoutControlItem7.Control = Me.btnVendor
        LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
        LayoutControlItem7.Location = New System.Drawing.Point(371, 74)
        LayoutControlItem7.Name = "LayoutControlItem7"
        LayoutControlItem7.Size = New System.Drawing.Size(113, 26)
        LayoutControlItem7.Text = "LayoutControlItem7"
        LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem7.TextToControlDistance = 0
        LayoutControlItem7.TextVisible = False
        LayoutControlItem8.Control = Me.btnSpecial
        LayoutControlItem8.CustomizationFormText = "LayoutControlItem8"
        LayoutControlItem8.Location = New System.Drawing.Point(371, 100)
        LayoutControlItem8.Name = "LayoutControlItem8"
        LayoutControlItem8.Size = New System.Drawing.Size(113, 26)
        LayoutControlItem8.Text = "LayoutControlItem8"
        LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem8.TextToControlDistance = 0
        LayoutControlItem8.TextVisible = False
        LayoutControlItem9.Control = Me.btnSafetyInstructions
        LayoutControlItem9.CustomizationFormText = "LayoutControlItem9"
        LayoutControlItem9.Location = New System.Drawing.Point(371, 48)
        LayoutControlItem9.Name = "LayoutControlItem9"
        LayoutControlItem9.Size = New System.Drawing.Size(113, 26)
        LayoutControlItem9.Text = "LayoutControlItem9"
        LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem9.TextToControlDistance = 0
        LayoutControlItem9.TextVisible = False
        EmptySpaceItem7.AllowHotTrack = False
        EmptySpaceItem7.CustomizationFormText = "EmptySpaceItem7"
        EmptySpaceItem7.Location = New System.Drawing.Point(428, 24)
        EmptySpaceItem7.Name = "EmptySpaceItem7"
        EmptySpaceItem7.Size = New System.Drawing.Size(56, 24)
        EmptySpaceItem7.Text = "EmptySpaceItem7"
        EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        EmptySpaceItem14.AllowHotTrack = False
        EmptySpaceItem14.CustomizationFormText = "EmptySpaceItem14"
        EmptySpaceItem14.Location = New System.Drawing.Point(339, 48)
        EmptySpaceItem14.Name = "EmptySpaceItem14"
        EmptySpaceItem14.Size = New System.Drawing.Size(32, 78)
        EmptySpaceItem14.Text = "EmptySpaceItem14"
        EmptySpaceItem14.TextSize = New System.Drawing.Size(0, 0)
        lblMeterReading.Control = Me.txtMeterReading
        lblMeterReading.CustomizationFormText = "Meter Value"
        lblMeterReading.Location = New System.Drawing.Point(0, 0)
        lblMeterReading.Name = "lblMeterReading"
        lblMeterReading.Size = New System.Drawing.Size(220, 24)
        lblMeterReading.Text = "Meter Value"
        lblMeterReading.TextSize = New System.Drawing.Size(92, 13)
        lblMeterType.Control = Me.cboMeterType
        lblMeterType.CustomizationFormText = "Meter Type"
        lblMeterType.Location = New System.Drawing.Point(0, 24)
        lblMeterType.Name = "lblMeterType"
        lblMeterType.Size = New System.Drawing.Size(220, 24)
        lblMeterType.Text = "Meter Type"
        lblMeterType.TextSize = New System.Drawing.Size(92, 13)
        lbldateService.Control = Me.dateService
        lbldateService.CustomizationFormText = "Service Date"
        lbldateService.Location = New System.Drawing.Point(220, 24)
        lbldateService.Name = "lbldateService"
        lbldateService.Size = New System.Drawing.Size(208, 24)
        lbldateService.Text = "Service Date"
        lbldateService.TextSize = New System.Drawing.Size(92, 13)
        groupOwnership.CustomizationFormText = "LayoutControlGroup8"
        groupOwnership.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblLeaseCompany, Me.EmptySpaceItem6, Me.EmptySpaceItem9, Me.EmptySpaceItem10, Me.lblLeaseStart, Me.lblLeaseEnd, Me.lblOwnership, Me.LayoutControlItem21, Me.EmptySpaceItem13})
        groupOwnership.Location = New System.Drawing.Point(0, 290)
        groupOwnership.Name = "groupOwnership"
        groupOwnership.Size = New System.Drawing.Size(485, 167)
        groupOwnership.Text = "Ownership - Leasing"
        lblLeaseCompany.Control = Me.cboLeaseCompany
        lblLeaseCompany.CustomizationFormText = "Company"
        lblLeaseCompany.Location = New System.Drawing.Point(0, 24)
        lblLeaseCompany.Name = "lblLeaseCompany"
        lblLeaseCompany.Size = New System.Drawing.Size(337, 26)
        lblLeaseCompany.Text = "Company"
        lblLeaseCompany.TextSize = New System.Drawing.Size(92, 13)
        EmptySpaceItem6.AllowHotTrack = False
        EmptySpaceItem6.CustomizationFormText = "EmptySpaceItem6"
        EmptySpaceItem6.Location = New System.Drawing.Point(215, 0)
        EmptySpaceItem6.Name = "EmptySpaceItem6"
        EmptySpaceItem6.Size = New System.Drawing.Size(246, 24)
        EmptySpaceItem6.Text = "EmptySpaceItem6"
        EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        EmptySpaceItem9.AllowHotTrack = False
        EmptySpaceItem9.CustomizationFormText = "EmptySpaceItem9"
        EmptySpaceItem9.Location = New System.Drawing.Point(214, 50)
        EmptySpaceItem9.Name = "EmptySpaceItem9"
        EmptySpaceItem9.Size = New System.Drawing.Size(30, 74)
        EmptySpaceItem9.Text = "EmptySpaceItem9"
        EmptySpaceItem9.TextSize = New System.Drawing.Size(0, 0)
        EmptySpaceItem10.AllowHotTrack = False
        EmptySpaceItem10.CustomizationFormText = "EmptySpaceItem10"
        EmptySpaceItem10.Location = New System.Drawing.Point(451, 50)
        EmptySpaceItem10.Name = "EmptySpaceItem10"
        EmptySpaceItem10.Size = New System.Drawing.Size(10, 74)
        EmptySpaceItem10.Text = "EmptySpaceItem10"
        EmptySpaceItem10.TextSize = New System.Drawing.Size(0, 0)
        lblLeaseStart.Control = Me.dateLeaseStart
        lblLeaseStart.CustomizationFormText = "Lease Start"
        lblLeaseStart.Location = New System.Drawing.Point(0, 50)
        lblLeaseStart.Name = "lblLeaseStart"
        lblLeaseStart.Size = New System.Drawing.Size(214, 74)
        lblLeaseStart.Text = "Lease Start"
        lblLeaseStart.TextSize = New System.Drawing.Size(92, 13)
        lblLeaseEnd.Control = Me.dateLeaseEnd
        lblLeaseEnd.CustomizationFormText = "Lease End"
        lblLeaseEnd.Location = New System.Drawing.Point(244, 50)
        lblLeaseEnd.Name = "lblLeaseEnd"
        lblLeaseEnd.Size = New System.Drawing.Size(207, 74)
        lblLeaseEnd.Text = "Lease End"
        lblLeaseEnd.TextSize = New System.Drawing.Size(92, 13)
        lblOwnership.Control = Me.cboOwnership
        lblOwnership.CustomizationFormText = "Ownership"
        lblOwnership.Location = New System.Drawing.Point(0, 0)
        lblOwnership.Name = "lblOwnership"
        lblOwnership.Size = New System.Drawing.Size(215, 24)
        lblOwnership.Text = "Ownership"
        lblOwnership.TextSize = New System.Drawing.Size(92, 13)
        LayoutControlItem21.Control = Me.btnLeaseCompany
        LayoutControlItem21.CustomizationFormText = "LayoutControlItem21"
        LayoutControlItem21.Location = New System.Drawing.Point(371, 24)
        LayoutControlItem21.Name = "LayoutControlItem21"
        LayoutControlItem21.Size = New System.Drawing.Size(90, 26)
        LayoutControlItem21.Text = "LayoutControlItem21"
        LayoutControlItem21.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem21.TextToControlDistance = 0
        LayoutControlItem21.TextVisible = False
        EmptySpaceItem13.AllowHotTrack = False
        EmptySpaceItem13.CustomizationFormText = "EmptySpaceItem13"
        EmptySpaceItem13.Location = New System.Drawing.Point(337, 24)
        EmptySpaceItem13.Name = "EmptySpaceItem13"
        EmptySpaceItem13.Size = New System.Drawing.Size(34, 26)
        EmptySpaceItem13.Text = "EmptySpaceItem13"
        EmptySpaceItem13.TextSize = New System.Drawing.Size(0, 0)
        groupWarranty.CustomizationFormText = "Warranty Information"
        groupWarranty.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblWarrantyStart, Me.lblWarrantyEnd, Me.lblWarrantyInfo, Me.EmptySpaceItem8})
        groupWarranty.Location = New System.Drawing.Point(485, 290)
        groupWarranty.Name = "groupWarranty"
        groupWarranty.Size = New System.Drawing.Size(508, 167)
        groupWarranty.Text = "Warranty Information"
        lblWarrantyStart.Control = Me.dateWarrantyStart
        lblWarrantyStart.CustomizationFormText = "Warranty Start"
        lblWarrantyStart.Location = New System.Drawing.Point(0, 0)
        lblWarrantyStart.Name = "lblWarrantyStart"
        lblWarrantyStart.Size = New System.Drawing.Size(201, 24)
        lblWarrantyStart.Text = "Warranty Start"
        lblWarrantyStart.TextSize = New System.Drawing.Size(92, 13)
        lblWarrantyEnd.Control = Me.dateWarrantlyEnd
        lblWarrantyEnd.CustomizationFormText = "Warranty End"
        lblWarrantyEnd.Location = New System.Drawing.Point(201, 0)
        lblWarrantyEnd.Name = "lblWarrantyEnd"
        lblWarrantyEnd.Size = New System.Drawing.Size(209, 24)
        lblWarrantyEnd.Text = "Warranty End"
        lblWarrantyEnd.TextSize = New System.Drawing.Size(92, 13)
        lblWarrantyInfo.Control = Me.txtWarrantyInfo
        lblWarrantyInfo.CustomizationFormText = "Warranty Info"
        lblWarrantyInfo.Location = New System.Drawing.Point(0, 24)
        lblWarrantyInfo.Name = "lblWarrantyInfo"
        lblWarrantyInfo.Size = New System.Drawing.Size(484, 100)
        lblWarrantyInfo.Text = "Warranty Info"
        lblWarrantyInfo.TextSize = New System.Drawing.Size(92, 13)
        EmptySpaceItem8.AllowHotTrack = False
        EmptySpaceItem8.CustomizationFormText = "EmptySpaceItem8"
        EmptySpaceItem8.Location = New System.Drawing.Point(410, 0)
        EmptySpaceItem8.Name = "EmptySpaceItem8"
        EmptySpaceItem8.Size = New System.Drawing.Size(74, 24)
        EmptySpaceItem8.Text = "EmptySpaceItem8"
        EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        tabDetails.Controls.Add(Me.LayoutControl1)
        tabDetails.Name = "tabDetails"
        tabDetails.Size = New System.Drawing.Size(1013, 477)
        tabDetails.Text = "Details"
        ckFilterRow.Location = New System.Drawing.Point(279, 5)
        ckFilterRow.MenuManager = Me.RibbonControl1
        ckFilterRow.Name = "ckFilterRow"
        ckFilterRow.Properties.Caption = "Show Filter Row"
        ckFilterRow.Size = New System.Drawing.Size(112, 15)
        ckFilterRow.TabIndex = 2
        SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        SplitContainerControl1.Horizontal = False
        SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        SplitContainerControl1.Name = "SplitContainerControl1"
        SplitContainerControl1.Panel1.Controls.Add(Me.ckShowGrouping)
        SplitContainerControl1.Panel1.Controls.Add(Me.ckFilterRow)
        SplitContainerControl1.Panel1.Controls.Add(Me.btnBarcode)
        SplitContainerControl1.Panel1.Controls.Add(Me.txtBarcodeFind)
        SplitContainerControl1.Panel1.Text = "Panel1"
        SplitContainerControl1.Panel2.Controls.Add(Me.gridLookup)
        SplitContainerControl1.Panel2.Text = "Panel2"
        SplitContainerControl1.Size = New System.Drawing.Size(1013, 477)
        SplitContainerControl1.SplitterPosition = 26
        SplitContainerControl1.TabIndex = 0
        SplitContainerControl1.Text = "SplitContainerControl1"
        ckShowGrouping.Location = New System.Drawing.Point(442, 5)
        ckShowGrouping.MenuManager = Me.RibbonControl1
        ckShowGrouping.Name = "ckShowGrouping"
        ckShowGrouping.Properties.Caption = "Show Grouping"
        ckShowGrouping.Size = New System.Drawing.Size(107, 15)
        ckShowGrouping.TabIndex = 3
        btnBarcode.ImageIndex = 12
        btnBarcode.ImageList = Me.smallImages
        btnBarcode.Location = New System.Drawing.Point(20, 5)
        btnBarcode.Name = "btnBarcode"
        btnBarcode.Size = New System.Drawing.Size(69, 20)
        btnBarcode.TabIndex = 1
        btnBarcode.Text = "Lookup"
        txtBarcodeFind.Location = New System.Drawing.Point(95, 5)
        txtBarcodeFind.MenuManager = Me.RibbonControl1
        txtBarcodeFind.Name = "txtBarcodeFind"
        txtBarcodeFind.Size = New System.Drawing.Size(142, 20)
        txtBarcodeFind.TabIndex = 0
        gridLookup.DataSource = Me.bsAssets
        gridLookup.Dock = System.Windows.Forms.DockStyle.Fill
        gridLookup.Location = New System.Drawing.Point(0, 0)
        gridLookup.MainView = Me.GridView1
        gridLookup.MenuManager = Me.RibbonControl1
        gridLookup.Name = "gridLookup"
        gridLookup.Size = New System.Drawing.Size(1013, 445)
        gridLookup.TabIndex = 0
        gridLookup.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colEquipID, Me.colDescription, Me.colLocation, Me.colAssignedTo, Me.colBuilding, Me.colInService, Me.colManufacturer, Me.colVendorName, Me.colMeterValue, Me.colServiceDate, Me.colWarrantyInfo, Me.colEquipPic, Me.colClientCnt, Me.colNotes, Me.colBarCode, Me.colModelNo, Me.colSerialNo, Me.colAssetNo, Me.colReference, Me.colCost, Me.colAppraisedValue, Me.colAppDate, Me.colPicture, Me.colMeterType, Me.colEquipType, Me.colRoom, Me.colSafetyInsID, Me.colSpecial, Me.colIsSub, Me.colParentName, Me.colParentCnt, Me.colSelected, Me.colEmployID, Me.colVendorID, Me.colLicYear, Me.colLicenseNo, Me.colPropertyName, Me.colLeaseID, Me.colGrpTitle, Me.colPurchaseType, Me.colPurchaseCost, Me.colBuyVendor, Me.colBuyVendorID, Me.colPONumber, Me.colAppType, Me.colSalvageValue, Me.colLifeTime, Me.colCurrentStatus, Me.colDateSold, Me.colSalesPrice, Me.colIsVehicle, Me.colPlateNo, Me.colPurchaseDate, Me.colAccount, Me.colAttach1, Me.colAttach2, Me.colAttach3, Me.colBarcodeText, Me.colClassification, Me.colLeaseCompany, Me.colLeaseEnd, Me.colLeaseStart, Me.colLicRenewal, Me.colLicState, Me.colOwnership, Me.colPropertyID, Me.colUseMeter, Me.colUser1, Me.colUser2, Me.colUser3, Me.colUser4, Me.colUser5, Me.colUser6, Me.colUser7, Me.colUser8, Me.colVehicleNotes, Me.colWarrantyEnd, Me.colWarrantyStart})
        GridView1.GridControl = Me.gridLookup
        GridView1.Name = "GridView1"
        colEquipID.FieldName = "EquipID"
        colEquipID.Name = "colEquipID"
        colEquipID.OptionsColumn.AllowEdit = False
        colDescription.FieldName = "Description"
        colDescription.Name = "colDescription"
        colDescription.OptionsColumn.AllowEdit = False
        colDescription.Visible = True
        colDescription.VisibleIndex = 0
        colDescription.Width = 156
        colLocation.FieldName = "Location"
        colLocation.Name = "colLocation"
        colLocation.OptionsColumn.AllowEdit = False
        colLocation.Visible = True
        colLocation.VisibleIndex = 6
        colLocation.Width = 116
        colAssignedTo.FieldName = "AssignedTo"
        colAssignedTo.Name = "colAssignedTo"
        colAssignedTo.OptionsColumn.AllowEdit = False
        colBuilding.FieldName = "Building"
        colBuilding.Name = "colBuilding"
        colBuilding.OptionsColumn.AllowEdit = False
        colInService.FieldName = "InService"
        colInService.Name = "colInService"
        colInService.OptionsColumn.AllowEdit = False
        colManufacturer.FieldName = "Manufacturer"
        colManufacturer.Name = "colManufacturer"
        colManufacturer.OptionsColumn.AllowEdit = False
        colManufacturer.Visible = True
        colManufacturer.VisibleIndex = 2
        colManufacturer.Width = 116
        colVendorName.FieldName = "VendorName"
        colVendorName.Name = "colVendorName"
        colVendorName.OptionsColumn.AllowEdit = False
        colMeterValue.FieldName = "MeterValue"
        colMeterValue.Name = "colMeterValue"
        colMeterValue.OptionsColumn.AllowEdit = False
        colServiceDate.FieldName = "ServiceDate"
        colServiceDate.Name = "colServiceDate"
        colServiceDate.OptionsColumn.AllowEdit = False
        colWarrantyInfo.FieldName = "WarrantyInfo"
        colWarrantyInfo.Name = "colWarrantyInfo"
        colWarrantyInfo.OptionsColumn.AllowEdit = False
        colEquipPic.FieldName = "EquipPic"
        colEquipPic.Name = "colEquipPic"
        colEquipPic.OptionsColumn.AllowEdit = False
        colClientCnt.FieldName = "ClientCnt"
        colClientCnt.Name = "colClientCnt"
        colClientCnt.OptionsColumn.AllowEdit = False
        colNotes.FieldName = "Notes"
        colNotes.Name = "colNotes"
        colNotes.OptionsColumn.AllowEdit = False
        colBarCode.FieldName = "BarCode"
        colBarCode.Name = "colBarCode"
        colBarCode.OptionsColumn.AllowEdit = False
        colModelNo.FieldName = "ModelNo"
        colModelNo.Name = "colModelNo"
        colModelNo.OptionsColumn.AllowEdit = False
        colModelNo.Visible = True
        colModelNo.VisibleIndex = 4
        colModelNo.Width = 116
        colSerialNo.FieldName = "SerialNo"
        colSerialNo.Name = "colSerialNo"
        colSerialNo.OptionsColumn.AllowEdit = False
        colSerialNo.Visible = True
        colSerialNo.VisibleIndex = 5
        colSerialNo.Width = 116
        colAssetNo.FieldName = "AssetNo"
        colAssetNo.Name = "colAssetNo"
        colAssetNo.OptionsColumn.AllowEdit = False
        colAssetNo.Visible = True
        colAssetNo.VisibleIndex = 3
        colAssetNo.Width = 116
        colReference.FieldName = "Reference"
        colReference.Name = "colReference"
        colReference.OptionsColumn.AllowEdit = False
        colReference.Visible = True
        colReference.VisibleIndex = 1
        colReference.Width = 103
        colCost.FieldName = "Cost"
        colCost.Name = "colCost"
        colCost.OptionsColumn.AllowEdit = False
        colAppraisedValue.FieldName = "AppraisedValue"
        colAppraisedValue.Name = "colAppraisedValue"
        colAppraisedValue.OptionsColumn.AllowEdit = False
        colAppDate.FieldName = "AppDate"
        colAppDate.Name = "colAppDate"
        colAppDate.OptionsColumn.AllowEdit = False
        colPicture.FieldName = "Picture"
        colPicture.Name = "colPicture"
        colPicture.OptionsColumn.AllowEdit = False
        colMeterType.FieldName = "MeterType"
        colMeterType.Name = "colMeterType"
        colMeterType.OptionsColumn.AllowEdit = False
        colEquipType.FieldName = "EquipType"
        colEquipType.Name = "colEquipType"
        colEquipType.OptionsColumn.AllowEdit = False
        colRoom.FieldName = "Room"
        colRoom.Name = "colRoom"
        colRoom.OptionsColumn.AllowEdit = False
        colSafetyInsID.FieldName = "SafetyInsID"
        colSafetyInsID.Name = "colSafetyInsID"
        colSafetyInsID.OptionsColumn.AllowEdit = False
        colSpecial.FieldName = "Special"
        colSpecial.Name = "colSpecial"
        colSpecial.OptionsColumn.AllowEdit = False
        colIsSub.FieldName = "IsSub"
        colIsSub.Name = "colIsSub"
        colIsSub.OptionsColumn.AllowEdit = False
        colParentName.FieldName = "ParentName"
        colParentName.Name = "colParentName"
        colParentName.OptionsColumn.AllowEdit = False
        colParentCnt.FieldName = "ParentCnt"
        colParentCnt.Name = "colParentCnt"
        colParentCnt.OptionsColumn.AllowEdit = False
        colSelected.FieldName = "Selected"
        colSelected.Name = "colSelected"
        colSelected.OptionsColumn.AllowEdit = False
        colEmployID.FieldName = "EmployID"
        colEmployID.Name = "colEmployID"
        colEmployID.OptionsColumn.AllowEdit = False
        colVendorID.FieldName = "VendorID"
        colVendorID.Name = "colVendorID"
        colVendorID.OptionsColumn.AllowEdit = False
        colLicYear.FieldName = "LicYear"
        colLicYear.Name = "colLicYear"
        colLicYear.OptionsColumn.AllowEdit = False
        colLicenseNo.FieldName = "LicenseNo"
        colLicenseNo.Name = "colLicenseNo"
        colLicenseNo.OptionsColumn.AllowEdit = False
        colPropertyName.FieldName = "PropertyName"
        colPropertyName.Name = "colPropertyName"
        colPropertyName.OptionsColumn.AllowEdit = False
        colLeaseID.FieldName = "LeaseID"
        colLeaseID.Name = "colLeaseID"
        colLeaseID.OptionsColumn.AllowEdit = False
        colGrpTitle.FieldName = "GrpTitle"
        colGrpTitle.Name = "colGrpTitle"
        colGrpTitle.OptionsColumn.AllowEdit = False
        colPurchaseType.FieldName = "PurchaseType"
        colPurchaseType.Name = "colPurchaseType"
        colPurchaseType.OptionsColumn.AllowEdit = False
        colPurchaseCost.FieldName = "PurchaseCost"
        colPurchaseCost.Name = "colPurchaseCost"
        colPurchaseCost.OptionsColumn.AllowEdit = False
        colBuyVendor.FieldName = "BuyVendor"
        colBuyVendor.Name = "colBuyVendor"
        colBuyVendor.OptionsColumn.AllowEdit = False
        colBuyVendorID.FieldName = "BuyVendorID"
        colBuyVendorID.Name = "colBuyVendorID"
        colBuyVendorID.OptionsColumn.AllowEdit = False
        colPONumber.FieldName = "PONumber"
        colPONumber.Name = "colPONumber"
        colPONumber.OptionsColumn.AllowEdit = False
        colAppType.FieldName = "AppType"
        colAppType.Name = "colAppType"
        colAppType.OptionsColumn.AllowEdit = False
        colSalvageValue.FieldName = "SalvageValue"
        colSalvageValue.Name = "colSalvageValue"
        colSalvageValue.OptionsColumn.AllowEdit = False
        colLifeTime.FieldName = "LifeTime"
        colLifeTime.Name = "colLifeTime"
        colLifeTime.OptionsColumn.AllowEdit = False
        colCurrentStatus.FieldName = "CurrentStatus"
        colCurrentStatus.Name = "colCurrentStatus"
        colCurrentStatus.OptionsColumn.AllowEdit = False
        colDateSold.FieldName = "DateSold"
        colDateSold.Name = "colDateSold"
        colDateSold.OptionsColumn.AllowEdit = False
        colSalesPrice.FieldName = "SalesPrice"
        colSalesPrice.Name = "colSalesPrice"
        colSalesPrice.OptionsColumn.AllowEdit = False
        colIsVehicle.FieldName = "IsVehicle"
        colIsVehicle.Name = "colIsVehicle"
        colIsVehicle.OptionsColumn.AllowEdit = False
        colPlateNo.FieldName = "PlateNo"
        colPlateNo.Name = "colPlateNo"
        colPlateNo.OptionsColumn.AllowEdit = False
        colPurchaseDate.FieldName = "PurchaseDate"
        colPurchaseDate.Name = "colPurchaseDate"
        colPurchaseDate.OptionsColumn.AllowEdit = False
        colAccount.FieldName = "Account"
        colAccount.Name = "colAccount"
        colAccount.OptionsColumn.AllowEdit = False
        colAccount.Visible = True
        colAccount.VisibleIndex = 8
        colAccount.Width = 128
        colAttach1.FieldName = "Attach1"
        colAttach1.Name = "colAttach1"
        colAttach1.OptionsColumn.AllowEdit = False
        colAttach2.FieldName = "Attach2"
        colAttach2.Name = "colAttach2"
        colAttach2.OptionsColumn.AllowEdit = False
        colAttach3.FieldName = "Attach3"
        colAttach3.Name = "colAttach3"
        colAttach3.OptionsColumn.AllowEdit = False
        colBarcodeText.FieldName = "BarcodeText"
        colBarcodeText.Name = "colBarcodeText"
        colBarcodeText.OptionsColumn.AllowEdit = False
        colClassification.FieldName = "Classification"
        colClassification.Name = "colClassification"
        colClassification.OptionsColumn.AllowEdit = False
        colClassification.Visible = True
        colClassification.VisibleIndex = 7
        colClassification.Width = 116
        colLeaseCompany.FieldName = "LeaseCompany"
        colLeaseCompany.Name = "colLeaseCompany"
        colLeaseCompany.OptionsColumn.AllowEdit = False
        colLeaseEnd.FieldName = "LeaseEnd"
        colLeaseEnd.Name = "colLeaseEnd"
        colLeaseEnd.OptionsColumn.AllowEdit = False
        colLeaseStart.FieldName = "LeaseStart"
        colLeaseStart.Name = "colLeaseStart"
        colLeaseStart.OptionsColumn.AllowEdit = False
        colLicRenewal.FieldName = "LicRenewal"
        colLicRenewal.Name = "colLicRenewal"
        colLicRenewal.OptionsColumn.AllowEdit = False
        colLicState.FieldName = "LicState"
        colLicState.Name = "colLicState"
        colLicState.OptionsColumn.AllowEdit = False
        colOwnership.FieldName = "Ownership"
        colOwnership.Name = "colOwnership"
        colOwnership.OptionsColumn.AllowEdit = False
        colPropertyID.FieldName = "PropertyID"
        colPropertyID.Name = "colPropertyID"
        colPropertyID.OptionsColumn.AllowEdit = False
        colUseMeter.FieldName = "UseMeter"
        colUseMeter.Name = "colUseMeter"
        colUseMeter.OptionsColumn.AllowEdit = False
        colUser1.FieldName = "User1"
        colUser1.Name = "colUser1"
        colUser1.OptionsColumn.AllowEdit = False
        colUser2.FieldName = "User2"
        colUser2.Name = "colUser2"
        colUser2.OptionsColumn.AllowEdit = False
        colUser3.FieldName = "User3"
        colUser3.Name = "colUser3"
        colUser3.OptionsColumn.AllowEdit = False
        colUser4.FieldName = "User4"
        colUser4.Name = "colUser4"
        colUser4.OptionsColumn.AllowEdit = False
        colUser5.FieldName = "User5"
        colUser5.Name = "colUser5"
        colUser5.OptionsColumn.AllowEdit = False
        colUser6.FieldName = "User6"
        colUser6.Name = "colUser6"
        colUser6.OptionsColumn.AllowEdit = False
        colUser7.FieldName = "User7"
        colUser7.Name = "colUser7"
        colUser7.OptionsColumn.AllowEdit = False
        colUser8.FieldName = "User8"
        colUser8.Name = "colUser8"
        colUser8.OptionsColumn.AllowEdit = False
        colVehicleNotes.FieldName = "VehicleNotes"
        colVehicleNotes.Name = "colVehicleNotes"
        colVehicleNotes.OptionsColumn.AllowEdit = False
        colWarrantyEnd.FieldName = "WarrantyEnd"
        colWarrantyEnd.Name = "colWarrantyEnd"
        colWarrantyEnd.OptionsColumn.AllowEdit = False
        colWarrantyStart.FieldName = "WarrantyStart"
        colWarrantyStart.Name = "colWarrantyStart"
        colWarrantyStart.OptionsColumn.AllowEdit = False
        tabLookup.Controls.Add(Me.SplitContainerControl1)
        tabLookup.Name = "tabLookup"
        tabLookup.Size = New System.Drawing.Size(1013, 477)
        tabLookup.Text = "Lookup"
        LayoutControlItem61.Control = Me.cboMethod
        LayoutControlItem61.CustomizationFormText = "LayoutControlItem61"
        LayoutControlItem61.Location = New System.Drawing.Point(437, 96)
        LayoutControlItem61.Name = "LayoutControlItem61"
        LayoutControlItem61.Size = New System.Drawing.Size(112, 24)
        LayoutControlItem61.Text = "LayoutControlItem61"
        LayoutControlItem61.TextSize = New System.Drawing.Size(0, 0)
        LayoutControlItem61.TextToControlDistance = 0
        LayoutControlItem61.TextVisible = False
        cboMethod.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsAssets, "AppType", True))
        cboMethod.Location = New System.Drawing.Point(869, 379)
        cboMethod.MenuManager = Me.RibbonControl1
        cboMethod.Name = "cboMethod"
        cboMethod.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        cboMethod.Properties.Items.AddRange(New Object() {"Straight-Line", "Double-Declining"})
        cboMethod.Properties.ReadOnly = True
        cboMethod.Size = New System.Drawing.Size(108, 20)
        cboMethod.StyleController = Me.LayoutControl3
        cboMethod.TabIndex = 83
        LayoutControl3.Controls.Add(Me.ckIsSubAssembly)
        LayoutControl3.Controls.Add(Me.btnOpenParentAsset)
        LayoutControl3.Controls.Add(Me.btnSelParentAsset)
        LayoutControl3.Controls.Add(Me.txtParentAsset)
        LayoutControl3.Controls.Add(Me.cboMethod)
        LayoutControl3.Controls.Add(Me.LabelControl3)
        LayoutControl3.Controls.Add(Me.LabelControl2)
        LayoutControl3.Controls.Add(Me.LabelControl1)
        LayoutControl3.Controls.Add(Me.btnPurchaseVendor)
        LayoutControl3.Controls.Add(Me.txtPurchasePONo)
        LayoutControl3.Controls.Add(Me.txtPurchaseVendor)
        LayoutControl3.Controls.Add(Me.calcPurchaseCost)
        LayoutControl3.Controls.Add(Me.datePurchase)
        LayoutControl3.Controls.Add(Me.cboPurchaseType)
        LayoutControl3.Controls.Add(Me.txtVehiclePlate)
        LayoutControl3.Controls.Add(Me.calcSalesPrice)
        LayoutControl3.Controls.Add(Me.dateDisposed)
        LayoutControl3.Controls.Add(Me.cboCurrentStatus)
        LayoutControl3.Controls.Add(Me.dataSpecial)
        LayoutControl3.Controls.Add(Me.gridSpecial)
        LayoutControl3.Controls.Add(Me.btnOpenLinkedAsset)
        LayoutControl3.Controls.Add(Me.dataLinked)
        LayoutControl3.Controls.Add(Me.gridLinked)
        LayoutControl3.Controls.Add(Me.picBarcode)
        LayoutControl3.Controls.Add(Me.btnAppraisal)
        LayoutControl3.Controls.Add(Me.picPicture)
        LayoutControl3.Controls.Add(Me.btnClearProperty)
        LayoutControl3.Controls.Add(Me.btnOpenPicture)
        LayoutControl3.Controls.Add(Me.btnSetPicture)
        LayoutControl3.Controls.Add(Me.btnSelectProperty)
        LayoutControl3.Controls.Add(Me.btnExportPicture)
        LayoutControl3.Controls.Add(Me.txtPropertyPhone)
        LayoutControl3.Controls.Add(Me.txtPropertyContactTitle)
        LayoutControl3.Controls.Add(Me.txtPropertyContact)
        LayoutControl3.Controls.Add(Me.txtPropertyState)
        LayoutControl3.Controls.Add(Me.txtPropertyCity)
        LayoutControl3.Controls.Add(Me.txtPropertyPostal)
        LayoutControl3.Controls.Add(Me.txtPropertyAddress2)
        LayoutControl3.Controls.Add(Me.txtPropertyAddress1)
        LayoutControl3.Controls.Add(Me.txtPropertyDescription)
        LayoutControl3.Controls.Add(Me.btnOpenAttachment)
        LayoutControl3.Controls.Add(Me.btnBarcodeExport)
        LayoutControl3.Controls.Add(Me.btnBarcodeGetSerial)
        LayoutControl3.Controls.Add(Me.btnBarcodeDesigner)
        LayoutControl3.Controls.Add(Me.txtBarcode)
        LayoutControl3.Controls.Add(Me.btnEditAttachment)
        LayoutControl3.Controls.Add(Me.gridAttachments)
        LayoutControl3.Controls.Add(Me.txtVehicleNotes)
        LayoutControl3.Controls.Add(Me.dataAttachments)
        LayoutControl3.Controls.Add(Me.dateAppraisalDate)
        LayoutControl3.Controls.Add(Me.dateVehicleRenewal)
        LayoutControl3.Controls.Add(Me.txtVehicleState)
        LayoutControl3.Controls.Add(Me.txtVehicleLicense)
        LayoutControl3.Controls.Add(Me.txtVehicleYear)
        LayoutControl3.Controls.Add(Me.txtOriginalValue)
        LayoutControl3.Controls.Add(Me.txtAppraisedValue)
        LayoutControl3.Controls.Add(Me.txtSalvageValue)
        LayoutControl3.Controls.Add(Me.txtUsefulLife)
        LayoutControl3.Controls.Add(Me.txtUser1)
        LayoutControl3.Controls.Add(Me.txtUser3)
        LayoutControl3.Controls.Add(Me.txtUser4)
        LayoutControl3.Controls.Add(Me.txtUser2)
        LayoutControl3.Controls.Add(Me.txtUser5)
        LayoutControl3.Controls.Add(Me.txtUser7)
        LayoutControl3.Controls.Add(Me.txtUser8)
        LayoutControl3.Controls.Add(Me.txtUser6)
        LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
    End Sub

End Class
