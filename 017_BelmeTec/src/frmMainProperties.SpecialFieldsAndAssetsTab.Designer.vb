Partial Class frmMainProperties
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentSpecialFieldsAndAssetsTab()
        Me.lblCity.Size = New System.Drawing.Size(496, 24)
        Me.lblCity.Text = "Property City"
        Me.lblCity.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblState
        '
        Me.lblState.Control = Me.txtState
        Me.lblState.CustomizationFormText = "State/Region"
        Me.lblState.Location = New System.Drawing.Point(0, 72)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(303, 24)
        Me.lblState.Text = "State/Region"
        Me.lblState.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblPostal
        '
        Me.lblPostal.Control = Me.txtPostal
        Me.lblPostal.CustomizationFormText = "Postal Code"
        Me.lblPostal.Location = New System.Drawing.Point(303, 72)
        Me.lblPostal.Name = "lblPostal"
        Me.lblPostal.Size = New System.Drawing.Size(193, 24)
        Me.lblPostal.Text = "Postal Code"
        Me.lblPostal.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblCountry
        '
        Me.lblCountry.Control = Me.cboCountry
        Me.lblCountry.CustomizationFormText = "Property Country"
        Me.lblCountry.Location = New System.Drawing.Point(0, 96)
        Me.lblCountry.Name = "lblCountry"
        Me.lblCountry.Size = New System.Drawing.Size(301, 26)
        Me.lblCountry.Text = "Property Country"
        Me.lblCountry.TextSize = New System.Drawing.Size(98, 13)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.CustomizationFormText = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(363, 96)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(133, 26)
        Me.EmptySpaceItem5.Text = "EmptySpaceItem5"
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.btnCountry
        Me.LayoutControlItem10.CustomizationFormText = "LayoutControlItem10"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(301, 96)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(62, 26)
        Me.LayoutControlItem10.Text = "LayoutControlItem10"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextToControlDistance = 0
        Me.LayoutControlItem10.TextVisible = False
        '
        'grpSpecial
        '
        Me.grpSpecial.CustomizationFormText = "Special Fields"
        Me.grpSpecial.ExpandButtonVisible = True
        Me.grpSpecial.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblUser1, Me.lblUser5, Me.lblUser2, Me.lblUser6, Me.lblUser3, Me.lblUser7, Me.lblUser4, Me.lblUser8, Me.lblSpecialGrid, Me.LayoutControlItem1})
        Me.grpSpecial.Location = New System.Drawing.Point(0, 165)
        Me.grpSpecial.Name = "grpSpecial"
        Me.grpSpecial.Size = New System.Drawing.Size(993, 139)
        Me.grpSpecial.Text = "Special Fields"
        '
        'lblUser1
        '
        Me.lblUser1.Control = Me.txtUser1
        Me.lblUser1.CustomizationFormText = "User Field 1"
        Me.lblUser1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title1", True))
        Me.lblUser1.Location = New System.Drawing.Point(219, 0)
        Me.lblUser1.Name = "lblUser1"
        Me.lblUser1.Size = New System.Drawing.Size(362, 24)
        Me.lblUser1.Text = "User Field 1"
        Me.lblUser1.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblUser5
        '
        Me.lblUser5.Control = Me.txtUser5
        Me.lblUser5.CustomizationFormText = "User Field 5"
        Me.lblUser5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title5", True))
        Me.lblUser5.Location = New System.Drawing.Point(581, 0)
        Me.lblUser5.Name = "lblUser5"
        Me.lblUser5.Size = New System.Drawing.Size(388, 24)
        Me.lblUser5.Text = "User Field 5"
        Me.lblUser5.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblUser2
        '
        Me.lblUser2.Control = Me.txtUser2
        Me.lblUser2.CustomizationFormText = "User Field 2"
        Me.lblUser2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title2", True))
        Me.lblUser2.Location = New System.Drawing.Point(219, 24)
        Me.lblUser2.Name = "lblUser2"
        Me.lblUser2.Size = New System.Drawing.Size(362, 24)
        Me.lblUser2.Text = "User Field 2"
        Me.lblUser2.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblUser6
        '
        Me.lblUser6.Control = Me.txtUser6
        Me.lblUser6.CustomizationFormText = "User Field 6"
        Me.lblUser6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title6", True))
        Me.lblUser6.Location = New System.Drawing.Point(581, 24)
        Me.lblUser6.Name = "lblUser6"
        Me.lblUser6.Size = New System.Drawing.Size(388, 24)
        Me.lblUser6.Text = "User Field 6"
        Me.lblUser6.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblUser3
        '
        Me.lblUser3.Control = Me.txtUser3
        Me.lblUser3.CustomizationFormText = "User Field 3"
        Me.lblUser3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title3", True))
        Me.lblUser3.Location = New System.Drawing.Point(219, 48)
        Me.lblUser3.Name = "lblUser3"
        Me.lblUser3.Size = New System.Drawing.Size(362, 24)
        Me.lblUser3.Text = "User Field 3"
        Me.lblUser3.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblUser7
        '
        Me.lblUser7.Control = Me.txtUser7
        Me.lblUser7.CustomizationFormText = "User Field 7"
        Me.lblUser7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title7", True))
        Me.lblUser7.Location = New System.Drawing.Point(581, 48)
        Me.lblUser7.Name = "lblUser7"
        Me.lblUser7.Size = New System.Drawing.Size(388, 24)
        Me.lblUser7.Text = "User Field 7"
        Me.lblUser7.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblUser4
        '
        Me.lblUser4.Control = Me.txtUser4
        Me.lblUser4.CustomizationFormText = "User Field 4"
        Me.lblUser4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title4", True))
        Me.lblUser4.Location = New System.Drawing.Point(219, 72)
        Me.lblUser4.Name = "lblUser4"
        Me.lblUser4.Size = New System.Drawing.Size(362, 24)
        Me.lblUser4.Text = "User Field 4"
        Me.lblUser4.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblUser8
        '
        Me.lblUser8.Control = Me.txtUser8
        Me.lblUser8.CustomizationFormText = "User Field 8"
        Me.lblUser8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title8", True))
        Me.lblUser8.Location = New System.Drawing.Point(581, 72)
        Me.lblUser8.Name = "lblUser8"
        Me.lblUser8.Size = New System.Drawing.Size(388, 24)
        Me.lblUser8.Text = "User Field 8"
        Me.lblUser8.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblSpecialGrid
        '
        Me.lblSpecialGrid.Control = Me.gridSpecial
        Me.lblSpecialGrid.CustomizationFormText = "lblSpecialGrid"
        Me.lblSpecialGrid.Location = New System.Drawing.Point(0, 0)
        Me.lblSpecialGrid.Name = "lblSpecialGrid"
        Me.lblSpecialGrid.Size = New System.Drawing.Size(219, 73)
        Me.lblSpecialGrid.Text = "lblSpecialGrid"
        Me.lblSpecialGrid.TextSize = New System.Drawing.Size(0, 0)
        Me.lblSpecialGrid.TextToControlDistance = 0
        Me.lblSpecialGrid.TextVisible = False
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.dataSpecial
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 73)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(219, 23)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'grpDirections
        '
        Me.grpDirections.CustomizationFormText = "Property Directions"
        Me.grpDirections.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblDirections, Me.LayoutControlItem11})
        Me.grpDirections.Location = New System.Drawing.Point(0, 304)
        Me.grpDirections.Name = "grpDirections"
        Me.grpDirections.Size = New System.Drawing.Size(993, 115)
        Me.grpDirections.Text = "Property Directions"
        '
        'lblDirections
        '
        Me.lblDirections.Control = Me.txtDirections
        Me.lblDirections.CustomizationFormText = "lblDirections"
        Me.lblDirections.Location = New System.Drawing.Point(0, 0)
        Me.lblDirections.Name = "lblDirections"
        Me.lblDirections.Size = New System.Drawing.Size(913, 72)
        Me.lblDirections.Text = "lblDirections"
        Me.lblDirections.TextSize = New System.Drawing.Size(0, 0)
        Me.lblDirections.TextToControlDistance = 0
        Me.lblDirections.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.btnEditDirections
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem11"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(913, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(56, 72)
        Me.LayoutControlItem11.Text = "LayoutControlItem11"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextToControlDistance = 0
        Me.LayoutControlItem11.TextVisible = False
        '
        'tabAssets
        '
        Me.tabAssets.Controls.Add(Me.gridAssets)
        Me.tabAssets.Controls.Add(Me.Panel1)
        Me.tabAssets.Name = "tabAssets"
        Me.tabAssets.Size = New System.Drawing.Size(1013, 439)
        Me.tabAssets.Text = "Assigned Assets"
        '
        'gridAssets
        '
        Me.gridAssets.DataSource = Me.bsAssets
        Me.gridAssets.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridAssets.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.gridAssets.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.gridAssets.EmbeddedNavigator.Buttons.First.Hint = "Move First"
        Me.gridAssets.EmbeddedNavigator.Buttons.PrevPage.Hint = "Page Backwards"
        Me.gridAssets.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.gridAssets.Location = New System.Drawing.Point(0, 0)
        Me.gridAssets.MainView = Me.GridView3
        Me.gridAssets.MenuManager = Me.RibbonControl1
        Me.gridAssets.Name = "gridAssets"
        Me.gridAssets.Size = New System.Drawing.Size(1013, 341)
        Me.gridAssets.TabIndex = 1
        Me.gridAssets.UseEmbeddedNavigator = True
        Me.gridAssets.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'bsAssets
        '
        Me.bsAssets.DataMember = "Equipment"
        Me.bsAssets.DataSource = Me.MCMainDataSet
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colEquipID, Me.colDescription1, Me.colReference, Me.colManufacturer, Me.colModelNo, Me.colSerialNo, Me.colAssignedTo, Me.colEmployID, Me.colLocation, Me.colSafetyInsID, Me.colBuilding, Me.colRoom, Me.colClassification, Me.colAccount, Me.colAssetNo, Me.colVendorName, Me.colVendorID, Me.colMeterValue, Me.colMeterType, Me.colSpecial, Me.colCost, Me.colAppDate, Me.colAppraisedValue, Me.colServiceDate, Me.colPicture, Me.colNotes1, Me.colWarrantyInfo, Me.colWarrantyStart, Me.colWarrantyEnd, Me.colLicYear, Me.colLicenseNo, Me.colLicRenewal, Me.colLicState, Me.colVehicleNotes, Me.colOwnership, Me.colBarcode, Me.colBarcodeText, Me.colPropertyID, Me.colPropertyName, Me.colLeaseCompany, Me.colLeaseID, Me.colLeaseStart, Me.colLeaseEnd, Me.colInService, Me.colUseMeter, Me.colGrpTitle, Me.colPurchaseType, Me.colPurchaseCost, Me.colBuyVendor, Me.colBuyVendorUID, Me.colPONumber, Me.colAppraisalType, Me.colSalvageValue, Me.colLifeTime, Me.colCurrentStatus, Me.colDateSold, Me.colSalesPrice, Me.colIsVehicle, Me.colPlateNo, Me.colIsSub, Me.colParentUID1, Me.colParentName, Me.colPurchaseDate})
        Me.GridView3.GridControl = Me.gridAssets
        Me.GridView3.Name = "GridView3"
        '
        'colEquipID
        '
        Me.colEquipID.FieldName = "EquipID"
        Me.colEquipID.Name = "colEquipID"
        Me.colEquipID.OptionsColumn.AllowEdit = False
        '
        'colDescription1
        '
        Me.colDescription1.FieldName = "Description"
        Me.colDescription1.Name = "colDescription1"
        Me.colDescription1.OptionsColumn.AllowEdit = False
        Me.colDescription1.Visible = True
        Me.colDescription1.VisibleIndex = 0
        '
        'colReference
        '
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.OptionsColumn.AllowEdit = False
        Me.colReference.Visible = True
        Me.colReference.VisibleIndex = 1
        '
        'colManufacturer
        '
        Me.colManufacturer.FieldName = "Manufacturer"
        Me.colManufacturer.Name = "colManufacturer"
        Me.colManufacturer.OptionsColumn.AllowEdit = False
        Me.colManufacturer.Visible = True
        Me.colManufacturer.VisibleIndex = 2
        '
        'colModelNo
        '
        Me.colModelNo.FieldName = "ModelNo"
        Me.colModelNo.Name = "colModelNo"
        Me.colModelNo.OptionsColumn.AllowEdit = False
        Me.colModelNo.Visible = True
        Me.colModelNo.VisibleIndex = 3
        '
        'colSerialNo
        '
        Me.colSerialNo.FieldName = "SerialNo"
        Me.colSerialNo.Name = "colSerialNo"
        Me.colSerialNo.OptionsColumn.AllowEdit = False
        Me.colSerialNo.Visible = True
        Me.colSerialNo.VisibleIndex = 4
        '
        'colAssignedTo
        '
        Me.colAssignedTo.FieldName = "AssignedTo"
        Me.colAssignedTo.Name = "colAssignedTo"
        Me.colAssignedTo.OptionsColumn.AllowEdit = False
        Me.colAssignedTo.Visible = True
        Me.colAssignedTo.VisibleIndex = 5
        '
        'colEmployID
        '
        Me.colEmployID.FieldName = "EmployID"
        Me.colEmployID.Name = "colEmployID"
        Me.colEmployID.OptionsColumn.AllowEdit = False
        '
        'colLocation
        '
        Me.colLocation.FieldName = "Location"
        Me.colLocation.Name = "colLocation"
        Me.colLocation.OptionsColumn.AllowEdit = False
        '
        'colSafetyInsID
        '
        Me.colSafetyInsID.FieldName = "SafetyInsID"
        Me.colSafetyInsID.Name = "colSafetyInsID"
        Me.colSafetyInsID.OptionsColumn.AllowEdit = False
        '
        'colBuilding
        '
        Me.colBuilding.FieldName = "Building"
        Me.colBuilding.Name = "colBuilding"
        Me.colBuilding.OptionsColumn.AllowEdit = False
        '
        'colRoom
        '
        Me.colRoom.FieldName = "Room"
        Me.colRoom.Name = "colRoom"
        Me.colRoom.OptionsColumn.AllowEdit = False
        '
        'colClassification
        '
        Me.colClassification.FieldName = "Classification"
        Me.colClassification.Name = "colClassification"
        Me.colClassification.OptionsColumn.AllowEdit = False
        '
        'colAccount
        '
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        Me.colAccount.OptionsColumn.AllowEdit = False
        '
        'colAssetNo
        '
        Me.colAssetNo.FieldName = "AssetNo"
        Me.colAssetNo.Name = "colAssetNo"
        Me.colAssetNo.OptionsColumn.AllowEdit = False
        '
        'colVendorName
        '
        Me.colVendorName.FieldName = "VendorName"
        Me.colVendorName.Name = "colVendorName"
        Me.colVendorName.OptionsColumn.AllowEdit = False
        '
        'colVendorID
        '
        Me.colVendorID.FieldName = "VendorID"
        Me.colVendorID.Name = "colVendorID"
        Me.colVendorID.OptionsColumn.AllowEdit = False
        '
        'colMeterValue
        '
        Me.colMeterValue.FieldName = "MeterValue"
        Me.colMeterValue.Name = "colMeterValue"
        Me.colMeterValue.OptionsColumn.AllowEdit = False
        Me.colMeterValue.Visible = True
        Me.colMeterValue.VisibleIndex = 6
        '
        'colMeterType
        '
        Me.colMeterType.FieldName = "MeterType"
        Me.colMeterType.Name = "colMeterType"
        Me.colMeterType.OptionsColumn.AllowEdit = False
        '
        'colSpecial
        '
        Me.colSpecial.FieldName = "Special"
        Me.colSpecial.Name = "colSpecial"
        Me.colSpecial.OptionsColumn.AllowEdit = False
        '
        'colCost
        '
        Me.colCost.FieldName = "Cost"
        Me.colCost.Name = "colCost"
        Me.colCost.OptionsColumn.AllowEdit = False
        '
        'colAppDate
        '
        Me.colAppDate.FieldName = "AppDate"
        Me.colAppDate.Name = "colAppDate"
        Me.colAppDate.OptionsColumn.AllowEdit = False
        '
        'colAppraisedValue
        '
        Me.colAppraisedValue.FieldName = "AppraisedValue"
        Me.colAppraisedValue.Name = "colAppraisedValue"
        Me.colAppraisedValue.OptionsColumn.AllowEdit = False
        '
        'colServiceDate
        '
        Me.colServiceDate.FieldName = "ServiceDate"
        Me.colServiceDate.Name = "colServiceDate"
        Me.colServiceDate.OptionsColumn.AllowEdit = False
        '
        'colPicture
        '
        Me.colPicture.FieldName = "Picture"
        Me.colPicture.Name = "colPicture"
        Me.colPicture.OptionsColumn.AllowEdit = False
        '
        'colNotes1
        '
        Me.colNotes1.FieldName = "Notes"
        Me.colNotes1.Name = "colNotes1"
        Me.colNotes1.OptionsColumn.AllowEdit = False
        '
        'colWarrantyInfo
        '
        Me.colWarrantyInfo.FieldName = "WarrantyInfo"
        Me.colWarrantyInfo.Name = "colWarrantyInfo"
        Me.colWarrantyInfo.OptionsColumn.AllowEdit = False
        Me.colWarrantyInfo.Visible = True
        Me.colWarrantyInfo.VisibleIndex = 7
        '
        'colWarrantyStart
        '
        Me.colWarrantyStart.FieldName = "WarrantyStart"
        Me.colWarrantyStart.Name = "colWarrantyStart"
        Me.colWarrantyStart.OptionsColumn.AllowEdit = False
        Me.colWarrantyStart.Visible = True
        Me.colWarrantyStart.VisibleIndex = 8
        '
        'colWarrantyEnd
        '
        Me.colWarrantyEnd.FieldName = "WarrantyEnd"
        Me.colWarrantyEnd.Name = "colWarrantyEnd"
        Me.colWarrantyEnd.OptionsColumn.AllowEdit = False
        Me.colWarrantyEnd.Visible = True
        Me.colWarrantyEnd.VisibleIndex = 9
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
        'colVehicleNotes
        '
        Me.colVehicleNotes.FieldName = "VehicleNotes"
        Me.colVehicleNotes.Name = "colVehicleNotes"
        Me.colVehicleNotes.OptionsColumn.AllowEdit = False
        '
        'colOwnership
        '
        Me.colOwnership.FieldName = "Ownership"
        Me.colOwnership.Name = "colOwnership"
        Me.colOwnership.OptionsColumn.AllowEdit = False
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
        'colPropertyID
        '
        Me.colPropertyID.FieldName = "PropertyID"
        Me.colPropertyID.Name = "colPropertyID"
        Me.colPropertyID.OptionsColumn.AllowEdit = False
        '
        'colPropertyName
        '
        Me.colPropertyName.FieldName = "PropertyName"
        Me.colPropertyName.Name = "colPropertyName"
        Me.colPropertyName.OptionsColumn.AllowEdit = False
        '
        'colLeaseCompany
        '
        Me.colLeaseCompany.FieldName = "LeaseCompany"
        Me.colLeaseCompany.Name = "colLeaseCompany"
        Me.colLeaseCompany.OptionsColumn.AllowEdit = False
        '
        'colLeaseID
        '
        Me.colLeaseID.FieldName = "LeaseID"
        Me.colLeaseID.Name = "colLeaseID"
        Me.colLeaseID.OptionsColumn.AllowEdit = False
        '
        'colLeaseStart
        '
        Me.colLeaseStart.FieldName = "LeaseStart"
        Me.colLeaseStart.Name = "colLeaseStart"
        Me.colLeaseStart.OptionsColumn.AllowEdit = False
        '
        'colLeaseEnd
        '
        Me.colLeaseEnd.FieldName = "LeaseEnd"
        Me.colLeaseEnd.Name = "colLeaseEnd"
        Me.colLeaseEnd.OptionsColumn.AllowEdit = False
        '
        'colInService
        '
        Me.colInService.FieldName = "InService"
        Me.colInService.Name = "colInService"
        Me.colInService.OptionsColumn.AllowEdit = False
        '
        'colUseMeter
        '
        Me.colUseMeter.FieldName = "UseMeter"
        Me.colUseMeter.Name = "colUseMeter"
        Me.colUseMeter.OptionsColumn.AllowEdit = False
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
        'colBuyVendorUID
        '
        Me.colBuyVendorUID.FieldName = "BuyVendorUID"
        Me.colBuyVendorUID.Name = "colBuyVendorUID"
        Me.colBuyVendorUID.OptionsColumn.AllowEdit = False
        '
        'colPONumber
        '
        Me.colPONumber.FieldName = "PONumber"
        Me.colPONumber.Name = "colPONumber"
        Me.colPONumber.OptionsColumn.AllowEdit = False
        '
        'colAppraisalType
        '
        Me.colAppraisalType.FieldName = "AppraisalType"
        Me.colAppraisalType.Name = "colAppraisalType"
        Me.colAppraisalType.OptionsColumn.AllowEdit = False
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
        'colIsSub
        '
        Me.colIsSub.FieldName = "IsSub"
        Me.colIsSub.Name = "colIsSub"
        Me.colIsSub.OptionsColumn.AllowEdit = False
        '
        'colParentUID1
        '
        Me.colParentUID1.FieldName = "ParentUID"
        Me.colParentUID1.Name = "colParentUID1"
        Me.colParentUID1.OptionsColumn.AllowEdit = False
        '
        'colParentName
        '
        Me.colParentName.FieldName = "ParentName"
        Me.colParentName.Name = "colParentName"
        Me.colParentName.OptionsColumn.AllowEdit = False
        '
        'colPurchaseDate
        '
        Me.colPurchaseDate.FieldName = "PurchaseDate"
        Me.colPurchaseDate.Name = "colPurchaseDate"
        Me.colPurchaseDate.OptionsColumn.AllowEdit = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PanelControl1)
        Me.Panel1.Controls.Add(Me.btnAssetWOs)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Panel1.Location = New System.Drawing.Point(0, 341)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1013, 98)
        Me.Panel1.TabIndex = 0
        '
        'PanelControl1
        '
        Me.PanelControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PanelControl1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PanelControl1.Controls.Add(Me.LayoutControl2)
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(717, 97)
        Me.PanelControl1.TabIndex = 1
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.txtAssetModel)
        Me.LayoutControl2.Controls.Add(Me.txtAssetMaker)
        Me.LayoutControl2.Controls.Add(Me.txtAssetSerial)
        Me.LayoutControl2.Controls.Add(Me.calcAssetMeter)
        Me.LayoutControl2.Controls.Add(Me.txtReference)
        Me.LayoutControl2.Controls.Add(Me.txtAssetDescription)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(717, 97)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'txtAssetModel
        '
        Me.txtAssetModel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "ModelNo", True))
        Me.txtAssetModel.Location = New System.Drawing.Point(388, 60)
        Me.txtAssetModel.MenuManager = Me.RibbonControl1
        Me.txtAssetModel.Name = "txtAssetModel"
        Me.txtAssetModel.Properties.ReadOnly = True
        Me.txtAssetModel.Size = New System.Drawing.Size(170, 20)
        Me.txtAssetModel.StyleController = Me.LayoutControl2
        Me.txtAssetModel.TabIndex = 9
        '
        'txtAssetMaker
        '
        Me.txtAssetMaker.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Manufacturer", True))
        Me.txtAssetMaker.Location = New System.Drawing.Point(98, 60)
        Me.txtAssetMaker.MenuManager = Me.RibbonControl1
        Me.txtAssetMaker.Name = "txtAssetMaker"
        Me.txtAssetMaker.Properties.ReadOnly = True
        Me.txtAssetMaker.Size = New System.Drawing.Size(200, 20)
        Me.txtAssetMaker.StyleController = Me.LayoutControl2
        Me.txtAssetMaker.TabIndex = 8
        '
        'txtAssetSerial
        '
        Me.txtAssetSerial.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "SerialNo", True))
        Me.txtAssetSerial.Location = New System.Drawing.Point(388, 36)
        Me.txtAssetSerial.MenuManager = Me.RibbonControl1
        Me.txtAssetSerial.Name = "txtAssetSerial"
        Me.txtAssetSerial.Properties.ReadOnly = True
        Me.txtAssetSerial.Size = New System.Drawing.Size(170, 20)
        Me.txtAssetSerial.StyleController = Me.LayoutControl2
        Me.txtAssetSerial.TabIndex = 7
        '
        'calcAssetMeter
        '
        Me.calcAssetMeter.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "MeterValue", True))
        Me.calcAssetMeter.Location = New System.Drawing.Point(613, 43)
        Me.calcAssetMeter.MenuManager = Me.RibbonControl1
        Me.calcAssetMeter.Name = "calcAssetMeter"
        Me.calcAssetMeter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcAssetMeter.Size = New System.Drawing.Size(80, 20)
        Me.calcAssetMeter.StyleController = Me.LayoutControl2
        Me.calcAssetMeter.TabIndex = 6
        '
        'txtReference
        '
        Me.txtReference.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Reference", True))
        Me.txtReference.Location = New System.Drawing.Point(98, 36)
        Me.txtReference.MenuManager = Me.RibbonControl1
        Me.txtReference.Name = "txtReference"
        Me.txtReference.Properties.ReadOnly = True
        Me.txtReference.Size = New System.Drawing.Size(200, 20)
        Me.txtReference.StyleController = Me.LayoutControl2
        Me.txtReference.TabIndex = 5
        '
        'txtAssetDescription
        '
        Me.txtAssetDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Description", True))
        Me.txtAssetDescription.Location = New System.Drawing.Point(98, 12)
        Me.txtAssetDescription.MenuManager = Me.RibbonControl1
        Me.txtAssetDescription.Name = "txtAssetDescription"
        Me.txtAssetDescription.Properties.ReadOnly = True
        Me.txtAssetDescription.Size = New System.Drawing.Size(460, 20)
        Me.txtAssetDescription.StyleController = Me.LayoutControl2
        Me.txtAssetDescription.TabIndex = 4
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "LayoutControlGroup2"
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblAssetDescription, Me.grpMeter, Me.lblReference, Me.lblAssetSerial, Me.lblAssetMaker, Me.lblAssetModel, Me.EmptySpaceItem1})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(717, 97)
        Me.LayoutControlGroup2.Text = "LayoutControlGroup2"
        Me.LayoutControlGroup2.TextVisible = False
        '
        'lblAssetDescription
        '
        Me.lblAssetDescription.Control = Me.txtAssetDescription
        Me.lblAssetDescription.CustomizationFormText = "Asset Description"
        Me.lblAssetDescription.Location = New System.Drawing.Point(0, 0)
        Me.lblAssetDescription.Name = "lblAssetDescription"
        Me.lblAssetDescription.Size = New System.Drawing.Size(550, 24)
        Me.lblAssetDescription.Text = "Asset Description"
        Me.lblAssetDescription.TextSize = New System.Drawing.Size(83, 13)
        '
        'grpMeter
        '
        Me.grpMeter.CustomizationFormText = "Current Meter "
        Me.grpMeter.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblCurrentMeter})
        Me.grpMeter.Location = New System.Drawing.Point(589, 0)
        Me.grpMeter.Name = "grpMeter"
        Me.grpMeter.Size = New System.Drawing.Size(108, 77)
        Me.grpMeter.Text = "Current Meter "
        '
        'lblCurrentMeter
        '
        Me.lblCurrentMeter.Control = Me.calcAssetMeter
        Me.lblCurrentMeter.CustomizationFormText = "lblCurrentMeter"
        Me.lblCurrentMeter.Location = New System.Drawing.Point(0, 0)
        Me.lblCurrentMeter.Name = "lblCurrentMeter"
        Me.lblCurrentMeter.Size = New System.Drawing.Size(84, 34)
        Me.lblCurrentMeter.Text = "lblCurrentMeter"
        Me.lblCurrentMeter.TextSize = New System.Drawing.Size(0, 0)
        Me.lblCurrentMeter.TextToControlDistance = 0
        Me.lblCurrentMeter.TextVisible = False
        '
        'lblReference
        '
        Me.lblReference.Control = Me.txtReference
        Me.lblReference.CustomizationFormText = "Reference"
        Me.lblReference.Location = New System.Drawing.Point(0, 24)
        Me.lblReference.Name = "lblReference"
        Me.lblReference.Size = New System.Drawing.Size(290, 24)
        Me.lblReference.Text = "Reference"
        Me.lblReference.TextSize = New System.Drawing.Size(83, 13)
        '
        'lblAssetSerial
        '
        Me.lblAssetSerial.Control = Me.txtAssetSerial
        Me.lblAssetSerial.CustomizationFormText = "Serial No."
        Me.lblAssetSerial.Location = New System.Drawing.Point(290, 24)
        Me.lblAssetSerial.Name = "lblAssetSerial"
        Me.lblAssetSerial.Size = New System.Drawing.Size(260, 24)
        Me.lblAssetSerial.Text = "Serial No."
        Me.lblAssetSerial.TextSize = New System.Drawing.Size(83, 13)
        '
        'lblAssetMaker
        '
        Me.lblAssetMaker.Control = Me.txtAssetMaker
        Me.lblAssetMaker.CustomizationFormText = "Manufacturer"
        Me.lblAssetMaker.Location = New System.Drawing.Point(0, 48)
        Me.lblAssetMaker.Name = "lblAssetMaker"
        Me.lblAssetMaker.Size = New System.Drawing.Size(290, 29)
        Me.lblAssetMaker.Text = "Manufacturer"
        Me.lblAssetMaker.TextSize = New System.Drawing.Size(83, 13)
        '
        'lblAssetModel
        '
        Me.lblAssetModel.Control = Me.txtAssetModel
        Me.lblAssetModel.CustomizationFormText = "Model No."
        Me.lblAssetModel.Location = New System.Drawing.Point(290, 48)
        Me.lblAssetModel.Name = "lblAssetModel"
        Me.lblAssetModel.Size = New System.Drawing.Size(260, 29)
        Me.lblAssetModel.Text = "Model No."
        Me.lblAssetModel.TextSize = New System.Drawing.Size(83, 13)
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(550, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(39, 77)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'btnAssetWOs
        '
        Me.btnAssetWOs.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.btnAssetWOs.ImageIndex = 5
        Me.btnAssetWOs.ImageList = Me.imagesLarge
        Me.btnAssetWOs.Location = New System.Drawing.Point(820, 22)
        Me.btnAssetWOs.Name = "btnAssetWOs"
        Me.btnAssetWOs.Size = New System.Drawing.Size(152, 43)
        Me.btnAssetWOs.TabIndex = 0
        Me.btnAssetWOs.Text = "Asset's Work Orders"
        '
        'tabInventory
        '
        Me.tabInventory.Controls.Add(Me.LayoutControl3)
        Me.tabInventory.Name = "tabInventory"
        Me.tabInventory.Size = New System.Drawing.Size(1013, 439)
        Me.tabInventory.Text = "Inventory"
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.btnSupplierName)
        Me.LayoutControl3.Controls.Add(Me.btnItemMaker)
        Me.LayoutControl3.Controls.Add(Me.btnItemClass)
        Me.LayoutControl3.Controls.Add(Me.btnItemRoom)
        Me.LayoutControl3.Controls.Add(Me.btnItemDescription)
        Me.LayoutControl3.Controls.Add(Me.dataInventory)
        Me.LayoutControl3.Controls.Add(Me.calcItemQty)
        Me.LayoutControl3.Controls.Add(Me.TextEdit1)
        Me.LayoutControl3.Controls.Add(Me.txtModel)
        Me.LayoutControl3.Controls.Add(Me.gridInventory)
        Me.LayoutControl3.Controls.Add(Me.txtItemNotes)
        Me.LayoutControl3.Controls.Add(Me.cboItemDescription)
        Me.LayoutControl3.Controls.Add(Me.cboRoomArea)
        Me.LayoutControl3.Controls.Add(Me.cboClassification)
        Me.LayoutControl3.Controls.Add(Me.cboManufacturer)
        Me.LayoutControl3.Controls.Add(Me.cboSupplierName)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.Root = Me.LayoutControlGroup3
        Me.LayoutControl3.Size = New System.Drawing.Size(1013, 439)
        Me.LayoutControl3.TabIndex = 0
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'btnSupplierName
        '
        Me.btnSupplierName.Location = New System.Drawing.Point(652, 369)
        Me.btnSupplierName.Name = "btnSupplierName"
        Me.btnSupplierName.Size = New System.Drawing.Size(49, 22)
        Me.btnSupplierName.StyleController = Me.LayoutControl3
        Me.btnSupplierName.TabIndex = 19
        Me.btnSupplierName.Text = "Manage"
        '
        'btnItemMaker
        '
        Me.btnItemMaker.Location = New System.Drawing.Point(650, 343)
        Me.btnItemMaker.Name = "btnItemMaker"
        Me.btnItemMaker.Size = New System.Drawing.Size(51, 22)
        Me.btnItemMaker.StyleController = Me.LayoutControl3
        Me.btnItemMaker.TabIndex = 18
        Me.btnItemMaker.Text = "Manage"
        '
        'btnItemClass
        '
        Me.btnItemClass.Location = New System.Drawing.Point(650, 317)
        Me.btnItemClass.Name = "btnItemClass"
        Me.btnItemClass.Size = New System.Drawing.Size(51, 22)
        Me.btnItemClass.StyleController = Me.LayoutControl3
        Me.btnItemClass.TabIndex = 17
        Me.btnItemClass.Text = "Manage"
        '
        'btnItemRoom
        '
        Me.btnItemRoom.Location = New System.Drawing.Point(292, 391)
        Me.btnItemRoom.Name = "btnItemRoom"
    End Sub
End Class
