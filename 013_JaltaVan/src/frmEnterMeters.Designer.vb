<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnterMeters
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnterMeters))
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.LargeImages = New System.Windows.Forms.ImageList()
        Me.lblFormTitle = New System.Windows.Forms.Label()
        Me.bsAssets = New System.Windows.Forms.BindingSource()
        Me.MCMainDataSet = New JaltaVan.MCMainDataSet()
        Me.taEquipment = New JaltaVan.MCMainDataSetTableAdapters.EquipmentTableAdapter()
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colEquipID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colManufacturer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModelNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSerialNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssignedTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmployID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSafetyInsID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBuilding = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRoom = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassification = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendorName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendorID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMeterValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMeterType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpecial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAppDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAppraisedValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colServiceDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPicture = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWarrantyInfo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWarrantyStart = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWarrantyEnd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLicYear = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLicenseNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLicRenewal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLicState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVehicleNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOwnership = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBarcode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBarcodeText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPropertyID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPropertyName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLeaseCompany = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLeaseID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLeaseStart = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLeaseEnd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInService = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUseMeter = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.bsAssets, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnAccept
        '
        Me.btnAccept.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnAccept.ImageIndex = 0
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(332, 442)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(91, 42)
        Me.btnAccept.TabIndex = 5
        Me.btnAccept.Text = "Accept"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "BO_Validation_32x32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CloseHeaderAndFooter_32x32h.png")
        Me.LargeImages.Images.SetKeyName(2, "Counter_32.png")
        '
        'lblFormTitle
        '
        Me.lblFormTitle.AutoSize = True
        Me.lblFormTitle.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFormTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblFormTitle.ImageIndex = 2
        Me.lblFormTitle.ImageList = Me.LargeImages
        Me.lblFormTitle.Location = New System.Drawing.Point(24, 9)
        Me.lblFormTitle.Name = "lblFormTitle"
        Me.lblFormTitle.Size = New System.Drawing.Size(311, 29)
        Me.lblFormTitle.TabIndex = 4
        Me.lblFormTitle.Text = "      Enter Meter Readings"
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
        'taEquipment
        '
        Me.taEquipment.ClearBeforeFill = True
        '
        'DataNavigator1
        '
        Me.DataNavigator1.Buttons.Append.Visible = False
        Me.DataNavigator1.Buttons.CancelEdit.Visible = False
        Me.DataNavigator1.Buttons.EndEdit.Visible = False
        Me.DataNavigator1.Buttons.Remove.Visible = False
        Me.DataNavigator1.DataSource = Me.bsAssets
        Me.DataNavigator1.Location = New System.Drawing.Point(12, 442)
        Me.DataNavigator1.Name = "DataNavigator1"
        Me.DataNavigator1.Size = New System.Drawing.Size(172, 24)
        Me.DataNavigator1.TabIndex = 7
        Me.DataNavigator1.Text = "DataNavigator1"
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 1
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(445, 442)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(91, 42)
        Me.btnCancel.TabIndex = 8
        Me.btnCancel.Text = "Cancel"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.bsAssets
        Me.GridControl1.Location = New System.Drawing.Point(20, 46)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(516, 390)
        Me.GridControl1.TabIndex = 9
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colEquipID, Me.colDescription, Me.colReference, Me.colManufacturer, Me.colModelNo, Me.colSerialNo, Me.colAssignedTo, Me.colEmployID, Me.colLocation, Me.colSafetyInsID, Me.colBuilding, Me.colRoom, Me.colClassification, Me.colAccount, Me.colAssetNo, Me.colVendorName, Me.colVendorID, Me.colMeterValue, Me.colMeterType, Me.colSpecial, Me.colCost, Me.colAppDate, Me.colAppraisedValue, Me.colServiceDate, Me.colPicture, Me.colNotes, Me.colWarrantyInfo, Me.colWarrantyStart, Me.colWarrantyEnd, Me.colLicYear, Me.colLicenseNo, Me.colLicRenewal, Me.colLicState, Me.colVehicleNotes, Me.colOwnership, Me.colBarcode, Me.colBarcodeText, Me.colPropertyID, Me.colPropertyName, Me.colLeaseCompany, Me.colLeaseID, Me.colLeaseStart, Me.colLeaseEnd, Me.colUser1, Me.colUser2, Me.colUser3, Me.colUser4, Me.colUser5, Me.colUser6, Me.colUser7, Me.colUser8, Me.colInService, Me.colUseMeter})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowColumnMoving = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colEquipID
        '
        Me.colEquipID.FieldName = "EquipID"
        Me.colEquipID.Name = "colEquipID"
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 1
        Me.colDescription.Width = 314
        '
        'colReference
        '
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.OptionsColumn.AllowEdit = False
        Me.colReference.Visible = True
        Me.colReference.VisibleIndex = 0
        Me.colReference.Width = 96
        '
        'colManufacturer
        '
        Me.colManufacturer.FieldName = "Manufacturer"
        Me.colManufacturer.Name = "colManufacturer"
        '
        'colModelNo
        '
        Me.colModelNo.FieldName = "ModelNo"
        Me.colModelNo.Name = "colModelNo"
        '
        'colSerialNo
        '
        Me.colSerialNo.FieldName = "SerialNo"
        Me.colSerialNo.Name = "colSerialNo"
        '
        'colAssignedTo
        '
        Me.colAssignedTo.FieldName = "AssignedTo"
        Me.colAssignedTo.Name = "colAssignedTo"
        '
        'colEmployID
        '
        Me.colEmployID.FieldName = "EmployID"
        Me.colEmployID.Name = "colEmployID"
        '
        'colLocation
        '
        Me.colLocation.FieldName = "Location"
        Me.colLocation.Name = "colLocation"
        '
        'colSafetyInsID
        '
        Me.colSafetyInsID.FieldName = "SafetyInsID"
        Me.colSafetyInsID.Name = "colSafetyInsID"
        '
        'colBuilding
        '
        Me.colBuilding.FieldName = "Building"
        Me.colBuilding.Name = "colBuilding"
        '
        'colRoom
        '
        Me.colRoom.FieldName = "Room"
        Me.colRoom.Name = "colRoom"
        '
        'colClassification
        '
        Me.colClassification.FieldName = "Classification"
        Me.colClassification.Name = "colClassification"
        '
        'colAccount
        '
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        '
        'colAssetNo
        '
        Me.colAssetNo.FieldName = "AssetNo"
        Me.colAssetNo.Name = "colAssetNo"
        '
        'colVendorName
        '
        Me.colVendorName.FieldName = "VendorName"
        Me.colVendorName.Name = "colVendorName"
        '
        'colVendorID
        '
        Me.colVendorID.FieldName = "VendorID"
        Me.colVendorID.Name = "colVendorID"
        '
        'colMeterValue
        '
        Me.colMeterValue.FieldName = "MeterValue"
        Me.colMeterValue.Name = "colMeterValue"
        Me.colMeterValue.Visible = True
        Me.colMeterValue.VisibleIndex = 2
        Me.colMeterValue.Width = 88
        '
        'colMeterType
        '
        Me.colMeterType.FieldName = "MeterType"
        Me.colMeterType.Name = "colMeterType"
        '
        'colSpecial
        '
        Me.colSpecial.FieldName = "Special"
        Me.colSpecial.Name = "colSpecial"
        '
        'colCost
        '
        Me.colCost.FieldName = "Cost"
        Me.colCost.Name = "colCost"
        '
        'colAppDate
        '
        Me.colAppDate.FieldName = "AppDate"
        Me.colAppDate.Name = "colAppDate"
        '
        'colAppraisedValue
        '
        Me.colAppraisedValue.FieldName = "AppraisedValue"
        Me.colAppraisedValue.Name = "colAppraisedValue"
        '
        'colServiceDate
        '
        Me.colServiceDate.FieldName = "ServiceDate"
        Me.colServiceDate.Name = "colServiceDate"
        '
        'colPicture
        '
        Me.colPicture.FieldName = "Picture"
        Me.colPicture.Name = "colPicture"
        '
        'colNotes
        '
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        '
        'colWarrantyInfo
        '
        Me.colWarrantyInfo.FieldName = "WarrantyInfo"
        Me.colWarrantyInfo.Name = "colWarrantyInfo"
        '
        'colWarrantyStart
        '
        Me.colWarrantyStart.FieldName = "WarrantyStart"
        Me.colWarrantyStart.Name = "colWarrantyStart"
        '
        'colWarrantyEnd
        '
        Me.colWarrantyEnd.FieldName = "WarrantyEnd"
        Me.colWarrantyEnd.Name = "colWarrantyEnd"
        '
        'colLicYear
        '
        Me.colLicYear.FieldName = "LicYear"
        Me.colLicYear.Name = "colLicYear"
        '
        'colLicenseNo
        '
        Me.colLicenseNo.FieldName = "LicenseNo"
        Me.colLicenseNo.Name = "colLicenseNo"
        '
        'colLicRenewal
        '
        Me.colLicRenewal.FieldName = "LicRenewal"
        Me.colLicRenewal.Name = "colLicRenewal"
        '
        'colLicState
        '
        Me.colLicState.FieldName = "LicState"
        Me.colLicState.Name = "colLicState"
        '
        'colVehicleNotes
        '
        Me.colVehicleNotes.FieldName = "VehicleNotes"
        Me.colVehicleNotes.Name = "colVehicleNotes"
        '
        'colOwnership
        '
        Me.colOwnership.FieldName = "Ownership"
        Me.colOwnership.Name = "colOwnership"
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
        'colPropertyID
        '
        Me.colPropertyID.FieldName = "PropertyID"
        Me.colPropertyID.Name = "colPropertyID"
        '
        'colPropertyName
        '
        Me.colPropertyName.FieldName = "PropertyName"
        Me.colPropertyName.Name = "colPropertyName"
        '
        'colLeaseCompany
        '
        Me.colLeaseCompany.FieldName = "LeaseCompany"
        Me.colLeaseCompany.Name = "colLeaseCompany"
        '
        'colLeaseID
        '
        Me.colLeaseID.FieldName = "LeaseID"
        Me.colLeaseID.Name = "colLeaseID"
        '
        'colLeaseStart
        '
        Me.colLeaseStart.FieldName = "LeaseStart"
        Me.colLeaseStart.Name = "colLeaseStart"
        '
        'colLeaseEnd
        '
        Me.colLeaseEnd.FieldName = "LeaseEnd"
        Me.colLeaseEnd.Name = "colLeaseEnd"
        '
        'colUser1
        '
        Me.colUser1.FieldName = "User1"
        Me.colUser1.Name = "colUser1"
        '
        'colUser2
        '
        Me.colUser2.FieldName = "User2"
        Me.colUser2.Name = "colUser2"
        '
        'colUser3
        '
        Me.colUser3.FieldName = "User3"
        Me.colUser3.Name = "colUser3"
        '
        'colUser4
        '
        Me.colUser4.FieldName = "User4"
        Me.colUser4.Name = "colUser4"
        '
        'colUser5
        '
        Me.colUser5.FieldName = "User5"
        Me.colUser5.Name = "colUser5"
        '
        'colUser6
        '
        Me.colUser6.FieldName = "User6"
        Me.colUser6.Name = "colUser6"
        '
        'colUser7
        '
        Me.colUser7.FieldName = "User7"
        Me.colUser7.Name = "colUser7"
        '
        'colUser8
        '
        Me.colUser8.FieldName = "User8"
        Me.colUser8.Name = "colUser8"
        '
        'colInService
        '
        Me.colInService.FieldName = "InService"
        Me.colInService.Name = "colInService"
        '
        'colUseMeter
        '
        Me.colUseMeter.FieldName = "UseMeter"
        Me.colUseMeter.Name = "colUseMeter"
        '
        'frmEnterMeters
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(555, 496)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.DataNavigator1)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.lblFormTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEnterMeters"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Meters Collection "
        CType(Me.bsAssets, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents lblFormTitle As System.Windows.Forms.Label
    Friend WithEvents bsAssets As System.Windows.Forms.BindingSource
    Friend WithEvents MCMainDataSet As JaltaVan.MCMainDataSet
    Friend WithEvents taEquipment As JaltaVan.MCMainDataSetTableAdapters.EquipmentTableAdapter
    Friend WithEvents DataNavigator1 As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colEquipID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReference As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colManufacturer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModelNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSerialNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssignedTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmployID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLocation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSafetyInsID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBuilding As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRoom As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassification As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendorName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendorID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMeterValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMeterType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpecial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAppDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAppraisedValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colServiceDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPicture As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWarrantyInfo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWarrantyStart As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWarrantyEnd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLicYear As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLicenseNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLicRenewal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLicState As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVehicleNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOwnership As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBarcode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBarcodeText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPropertyID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPropertyName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLeaseCompany As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLeaseID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLeaseStart As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLeaseEnd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInService As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUseMeter As DevExpress.XtraGrid.Columns.GridColumn
End Class
