Partial Class frmMainParts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPartLayoutGroups()
        '
        'txtInStockQty
        '
        Me.txtInStockQty.MenuManager = Me.RibbonControl1
        Me.txtInStockQty.Name = "txtInStockQty"
        Me.txtInStockQty.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtInStockQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtInStockQty.Size = New System.Drawing.Size(111, 20)
        Me.txtInStockQty.StyleController = Me.LayoutControl1
        Me.txtInStockQty.TabIndex = 17
        '
        'txtReorderQty
        '
        Me.txtReorderQty.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Reorder", True))
        Me.txtReorderQty.Location = New System.Drawing.Point(116, 327)
        Me.txtReorderQty.MenuManager = Me.RibbonControl1
        Me.txtReorderQty.Name = "txtReorderQty"
        Me.txtReorderQty.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtReorderQty.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtReorderQty.Size = New System.Drawing.Size(111, 20)
        Me.txtReorderQty.StyleController = Me.LayoutControl1
        Me.txtReorderQty.TabIndex = 20
        '
        'txtMinLevel
        '
        Me.txtMinLevel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "MinLevel", True))
        Me.txtMinLevel.Location = New System.Drawing.Point(116, 351)
        Me.txtMinLevel.MenuManager = Me.RibbonControl1
        Me.txtMinLevel.Name = "txtMinLevel"
        Me.txtMinLevel.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtMinLevel.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtMinLevel.Size = New System.Drawing.Size(111, 20)
        Me.txtMinLevel.StyleController = Me.LayoutControl1
        Me.txtMinLevel.TabIndex = 18
        '
        'txtMaxLevel
        '
        Me.txtMaxLevel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "MaxLevel", True))
        Me.txtMaxLevel.Location = New System.Drawing.Point(116, 375)
        Me.txtMaxLevel.MenuManager = Me.RibbonControl1
        Me.txtMaxLevel.Name = "txtMaxLevel"
        Me.txtMaxLevel.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtMaxLevel.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtMaxLevel.Size = New System.Drawing.Size(111, 20)
        Me.txtMaxLevel.StyleController = Me.LayoutControl1
        Me.txtMaxLevel.TabIndex = 19
        '
        'txtVendor
        '
        Me.txtVendor.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Vendor", True))
        Me.txtVendor.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsInventory, "VendorID", True))
        Me.txtVendor.Location = New System.Drawing.Point(116, 205)
        Me.txtVendor.MenuManager = Me.RibbonControl1
        Me.txtVendor.Name = "txtVendor"
        Me.txtVendor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.txtVendor.Size = New System.Drawing.Size(311, 20)
        Me.txtVendor.StyleController = Me.LayoutControl1
        Me.txtVendor.TabIndex = 11
        '
        'txtEquipment
        '
        Me.txtEquipment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "EquipmentName", True))
        Me.txtEquipment.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsInventory, "EquipmentID", True))
        Me.txtEquipment.Location = New System.Drawing.Point(116, 229)
        Me.txtEquipment.MenuManager = Me.RibbonControl1
        Me.txtEquipment.Name = "txtEquipment"
        Me.txtEquipment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Ellipsis)})
        Me.txtEquipment.Properties.ReadOnly = True
        Me.txtEquipment.Size = New System.Drawing.Size(311, 20)
        Me.txtEquipment.StyleController = Me.LayoutControl1
        Me.txtEquipment.TabIndex = 10
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.Identification, Me.Assignments, Me.lgrpLocation, Me.LayoutControlGroup5, Me.TabbedControlGroup3, Me.TabbedControlGroup2})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.ShowInCustomizationForm = False
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1013, 477)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'Identification
        '
        Me.Identification.AllowCustomizeChildren = False
        Me.Identification.CustomizationFormText = "LayoutControlGroup2"
        Me.Identification.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblReference, Me.lblDescription, Me.lblManufacturer, Me.lblPartNumber, Me.LayoutControlItem12, Me.LayoutControlItem13, Me.LayoutControlItem14, Me.EmptySpaceItem7, Me.EmptySpaceItem8, Me.EmptySpaceItem21, Me.LayoutControlItem11, Me.LayoutControlItem51})
        Me.Identification.Location = New System.Drawing.Point(0, 0)
        Me.Identification.Name = "Identification"
        Me.Identification.Size = New System.Drawing.Size(510, 162)
        Me.Identification.Text = "Identification"
        '
        'lblReference
        '
        Me.lblReference.Control = Me.txtReference
        Me.lblReference.CustomizationFormText = "Reference ID:"
        Me.lblReference.Location = New System.Drawing.Point(0, 0)
        Me.lblReference.Name = "lblReference"
        Me.lblReference.Size = New System.Drawing.Size(366, 26)
        Me.lblReference.Text = "Reference ID:"
        Me.lblReference.TextSize = New System.Drawing.Size(89, 13)
        '
        'lblDescription
        '
        Me.lblDescription.Control = Me.txtDescription
        Me.lblDescription.CustomizationFormText = "Description"
        Me.lblDescription.Location = New System.Drawing.Point(0, 26)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(418, 24)
        Me.lblDescription.Text = "Description"
        Me.lblDescription.TextSize = New System.Drawing.Size(89, 13)
        '
        'lblManufacturer
        '
        Me.lblManufacturer.Control = Me.cboManufacturer
        Me.lblManufacturer.CustomizationFormText = "Manufacturer"
        Me.lblManufacturer.Location = New System.Drawing.Point(0, 50)
        Me.lblManufacturer.Name = "lblManufacturer"
        Me.lblManufacturer.Size = New System.Drawing.Size(418, 26)
        Me.lblManufacturer.Text = "Manufacturer"
        Me.lblManufacturer.TextSize = New System.Drawing.Size(89, 13)
        '
        'lblPartNumber
        '
        Me.lblPartNumber.Control = Me.txtPartNumber
        Me.lblPartNumber.CustomizationFormText = "Part Number"
        Me.lblPartNumber.Location = New System.Drawing.Point(0, 76)
        Me.lblPartNumber.Name = "lblPartNumber"
        Me.lblPartNumber.Size = New System.Drawing.Size(294, 24)
        Me.lblPartNumber.Text = "Part Number"
        Me.lblPartNumber.TextSize = New System.Drawing.Size(89, 13)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.ckAutoReference
        Me.LayoutControlItem12.CustomizationFormText = "LayoutControlItem12"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(377, 0)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(41, 26)
        Me.LayoutControlItem12.Text = "LayoutControlItem12"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextToControlDistance = 0
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.btnCheckReference
        Me.LayoutControlItem13.CustomizationFormText = "LayoutControlItem13"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(418, 0)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(68, 26)
        Me.LayoutControlItem13.Text = "LayoutControlItem13"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextToControlDistance = 0
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.btnSelectMfg
        Me.LayoutControlItem14.CustomizationFormText = "LayoutControlItem14"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(418, 50)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(68, 26)
        Me.LayoutControlItem14.Text = "LayoutControlItem14"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextToControlDistance = 0
        Me.LayoutControlItem14.TextVisible = False
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.CustomizationFormText = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(418, 76)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(68, 24)
        Me.EmptySpaceItem7.Text = "EmptySpaceItem7"
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.CustomizationFormText = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(418, 26)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(68, 24)
        Me.EmptySpaceItem8.Text = "EmptySpaceItem8"
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem21
        '
        Me.EmptySpaceItem21.AllowHotTrack = False
        Me.EmptySpaceItem21.CustomizationFormText = "EmptySpaceItem21"
        Me.EmptySpaceItem21.Location = New System.Drawing.Point(366, 0)
        Me.EmptySpaceItem21.Name = "EmptySpaceItem21"
        Me.EmptySpaceItem21.Size = New System.Drawing.Size(11, 26)
        Me.EmptySpaceItem21.Text = "EmptySpaceItem21"
        Me.EmptySpaceItem21.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.ckDiscontinued
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem11"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(294, 76)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(124, 24)
        Me.LayoutControlItem11.Text = "LayoutControlItem11"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextToControlDistance = 0
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlItem51
        '
        Me.LayoutControlItem51.Control = Me.ckSelected
        Me.LayoutControlItem51.CustomizationFormText = "LayoutControlItem51"
        Me.LayoutControlItem51.Location = New System.Drawing.Point(0, 100)
        Me.LayoutControlItem51.Name = "LayoutControlItem51"
        Me.LayoutControlItem51.Size = New System.Drawing.Size(486, 19)
        Me.LayoutControlItem51.Text = "LayoutControlItem51"
        Me.LayoutControlItem51.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem51.TextToControlDistance = 0
        Me.LayoutControlItem51.TextVisible = False
        '
        'Assignments
        '
        Me.Assignments.CustomizationFormText = "LayoutControlGroup3"
        Me.Assignments.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblClassification, Me.LayoutControlItem9, Me.LayoutControlItem17, Me.LayoutControlItem18})
        Me.Assignments.Location = New System.Drawing.Point(510, 0)
        Me.Assignments.Name = "Assignments"
        Me.Assignments.Size = New System.Drawing.Size(483, 95)
        Me.Assignments.Text = "General Assignments"
        '
        'lblClassification
        '
        Me.lblClassification.Control = Me.cboClassification
        Me.lblClassification.CustomizationFormText = "Classification"
        Me.lblClassification.Location = New System.Drawing.Point(0, 0)
        Me.lblClassification.Name = "lblClassification"
        Me.lblClassification.Size = New System.Drawing.Size(334, 26)
        Me.lblClassification.Text = "Classification"
        Me.lblClassification.TextSize = New System.Drawing.Size(89, 13)
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.cboAccount
        Me.LayoutControlItem9.CustomizationFormText = "Account"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(334, 26)
        Me.LayoutControlItem9.Text = "Account"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(89, 13)
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.btnClassification
        Me.LayoutControlItem17.CustomizationFormText = "LayoutControlItem17"
        Me.LayoutControlItem17.Location = New System.Drawing.Point(334, 0)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(125, 26)
        Me.LayoutControlItem17.Text = "LayoutControlItem17"
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextToControlDistance = 0
        Me.LayoutControlItem17.TextVisible = False
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.btnAccount
        Me.LayoutControlItem18.CustomizationFormText = "LayoutControlItem18"
        Me.LayoutControlItem18.Location = New System.Drawing.Point(334, 26)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(125, 26)
        Me.LayoutControlItem18.Text = "LayoutControlItem18"
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem18.TextToControlDistance = 0
        Me.LayoutControlItem18.TextVisible = False
        '
        'lgrpLocation
        '
        Me.lgrpLocation.CustomizationFormText = "Storage Location"
        Me.lgrpLocation.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblLocation, Me.LayoutControlItem15, Me.LayoutControlItem10, Me.LayoutControlItem16, Me.lblStorageAisle, Me.lblStorageBin})
        Me.lgrpLocation.Location = New System.Drawing.Point(510, 95)
        Me.lgrpLocation.Name = "lgrpLocation"
        Me.lgrpLocation.Size = New System.Drawing.Size(483, 119)
        Me.lgrpLocation.Text = "Storage Location"
        '
        'lblLocation
        '
        Me.lblLocation.Control = Me.cboLocation
        Me.lblLocation.CustomizationFormText = "Location"
        Me.lblLocation.Location = New System.Drawing.Point(0, 0)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(336, 26)
        Me.lblLocation.Text = "Location"
        Me.lblLocation.TextSize = New System.Drawing.Size(89, 13)
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.btnLocation
        Me.LayoutControlItem15.CustomizationFormText = "LayoutControlItem15"
        Me.LayoutControlItem15.Location = New System.Drawing.Point(336, 0)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(123, 26)
        Me.LayoutControlItem15.Text = "LayoutControlItem15"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextToControlDistance = 0
        Me.LayoutControlItem15.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.cboStorage
        Me.LayoutControlItem10.CustomizationFormText = "Storage Area"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(336, 26)
        Me.LayoutControlItem10.Text = "Storage Area"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(89, 13)
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.btnStorage
        Me.LayoutControlItem16.CustomizationFormText = "LayoutControlItem16"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(336, 26)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(123, 26)
        Me.LayoutControlItem16.Text = "LayoutControlItem16"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextToControlDistance = 0
        Me.LayoutControlItem16.TextVisible = False
        '
        'lblStorageAisle
        '
        Me.lblStorageAisle.Control = Me.txtStorageAisle
        Me.lblStorageAisle.CustomizationFormText = "Aisle"
        Me.lblStorageAisle.Location = New System.Drawing.Point(0, 52)
        Me.lblStorageAisle.Name = "lblStorageAisle"
        Me.lblStorageAisle.Size = New System.Drawing.Size(226, 24)
        Me.lblStorageAisle.Text = "Aisle"
        Me.lblStorageAisle.TextSize = New System.Drawing.Size(89, 13)
        '
        'lblStorageBin
        '
        Me.lblStorageBin.Control = Me.txtStorageBin
        Me.lblStorageBin.CustomizationFormText = "Bin No."
        Me.lblStorageBin.Location = New System.Drawing.Point(226, 52)
        Me.lblStorageBin.Name = "lblStorageBin"
        Me.lblStorageBin.Size = New System.Drawing.Size(233, 24)
        Me.lblStorageBin.Text = "Bin No."
        Me.lblStorageBin.TextSize = New System.Drawing.Size(89, 13)
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.CustomizationFormText = "Primary Assignments"
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblVendor, Me.lblEquipment, Me.LayoutControlItem19, Me.LayoutControlItem20, Me.EmptySpaceItem22})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 162)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(510, 95)
        Me.LayoutControlGroup5.Text = "Primary Assignments"
        '
        'lblVendor
        '
        Me.lblVendor.Control = Me.txtVendor
        Me.lblVendor.CustomizationFormText = "Primary Vendor"
        Me.lblVendor.Location = New System.Drawing.Point(0, 0)
        Me.lblVendor.Name = "lblVendor"
        Me.lblVendor.Size = New System.Drawing.Size(407, 24)
        Me.lblVendor.Text = "Primary Vendor"
        Me.lblVendor.TextSize = New System.Drawing.Size(89, 13)
        '
        'lblEquipment
        '
        Me.lblEquipment.Control = Me.txtEquipment
        Me.lblEquipment.CustomizationFormText = "Primary Equipment"
        Me.lblEquipment.Location = New System.Drawing.Point(0, 24)
        Me.lblEquipment.Name = "lblEquipment"
        Me.lblEquipment.Size = New System.Drawing.Size(407, 28)
        Me.lblEquipment.Text = "Primary Equipment"
        Me.lblEquipment.TextSize = New System.Drawing.Size(89, 13)
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.btnVendor
        Me.LayoutControlItem19.CustomizationFormText = "LayoutControlItem19"
        Me.LayoutControlItem19.Location = New System.Drawing.Point(418, 0)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(68, 26)
        Me.LayoutControlItem19.Text = "LayoutControlItem19"
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextToControlDistance = 0
        Me.LayoutControlItem19.TextVisible = False
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.btnAsset
        Me.LayoutControlItem20.CustomizationFormText = "LayoutControlItem20"
        Me.LayoutControlItem20.Location = New System.Drawing.Point(418, 26)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(68, 26)
        Me.LayoutControlItem20.Text = "LayoutControlItem20"
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem20.TextToControlDistance = 0
        Me.LayoutControlItem20.TextVisible = False
        '
        'EmptySpaceItem22
        '
        Me.EmptySpaceItem22.AllowHotTrack = False
        Me.EmptySpaceItem22.CustomizationFormText = "EmptySpaceItem22"
        Me.EmptySpaceItem22.Location = New System.Drawing.Point(407, 0)
        Me.EmptySpaceItem22.Name = "EmptySpaceItem22"
        Me.EmptySpaceItem22.Size = New System.Drawing.Size(11, 52)
        Me.EmptySpaceItem22.Text = "EmptySpaceItem22"
        Me.EmptySpaceItem22.TextSize = New System.Drawing.Size(0, 0)
        '
        'TabbedControlGroup3
        '
        Me.TabbedControlGroup3.CustomizationFormText = "TabbedControlGroup3"
        Me.TabbedControlGroup3.Location = New System.Drawing.Point(510, 214)
        Me.TabbedControlGroup3.Name = "TabbedControlGroup3"
        Me.TabbedControlGroup3.SelectedTabPage = Me.tabVendorsCompare
        Me.TabbedControlGroup3.SelectedTabPageIndex = 0
        Me.TabbedControlGroup3.Size = New System.Drawing.Size(483, 243)
        Me.TabbedControlGroup3.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.tabVendorsCompare, Me.tabAssetsUsedOn})
        Me.TabbedControlGroup3.Text = "TabbedControlGroup3"
        '
        'tabVendorsCompare
        '
        Me.tabVendorsCompare.CustomizationFormText = "Vendors"
        Me.tabVendorsCompare.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblVendors, Me.LayoutControlItem47, Me.LayoutControlItem49, Me.lblCompareDate, Me.LayoutControlItem48, Me.EmptySpaceItem9, Me.EmptySpaceItem34})
        Me.tabVendorsCompare.Location = New System.Drawing.Point(0, 0)
        Me.tabVendorsCompare.Name = "tabVendorsCompare"
        Me.tabVendorsCompare.Size = New System.Drawing.Size(459, 197)
        Me.tabVendorsCompare.Text = "Vendors"
        '
        'lblVendors
        '
        Me.lblVendors.Control = Me.gridVendors
        Me.lblVendors.CustomizationFormText = "lblVendors"
        Me.lblVendors.Location = New System.Drawing.Point(0, 0)
        Me.lblVendors.Name = "lblVendors"
        Me.lblVendors.Size = New System.Drawing.Size(244, 174)
        Me.lblVendors.Text = "lblVendors"
        Me.lblVendors.TextSize = New System.Drawing.Size(0, 0)
        Me.lblVendors.TextToControlDistance = 0
        Me.lblVendors.TextVisible = False
        '
        'LayoutControlItem47
        '
        Me.LayoutControlItem47.Control = Me.dataVendors
        Me.LayoutControlItem47.CustomizationFormText = "LayoutControlItem47"
        Me.LayoutControlItem47.Location = New System.Drawing.Point(0, 174)
        Me.LayoutControlItem47.Name = "LayoutControlItem47"
        Me.LayoutControlItem47.Size = New System.Drawing.Size(244, 23)
        Me.LayoutControlItem47.Text = "LayoutControlItem47"
        Me.LayoutControlItem47.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem47.TextToControlDistance = 0
        Me.LayoutControlItem47.TextVisible = False
        '
        'LayoutControlItem49
        '
        Me.LayoutControlItem49.Control = Me.LabelControl1
        Me.LayoutControlItem49.CustomizationFormText = "LayoutControlItem49"
        Me.LayoutControlItem49.Location = New System.Drawing.Point(244, 0)
        Me.LayoutControlItem49.Name = "LayoutControlItem49"
        Me.LayoutControlItem49.Size = New System.Drawing.Size(215, 18)
        Me.LayoutControlItem49.Text = "LayoutControlItem49"
        Me.LayoutControlItem49.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem49.TextToControlDistance = 0
        Me.LayoutControlItem49.TextVisible = False
        '
        'lblCompareDate
        '
        Me.lblCompareDate.Control = Me.DateEdit1
        Me.lblCompareDate.CustomizationFormText = "Compare Date"
        Me.lblCompareDate.Location = New System.Drawing.Point(244, 49)
        Me.lblCompareDate.Name = "lblCompareDate"
        Me.lblCompareDate.Size = New System.Drawing.Size(215, 24)
        Me.lblCompareDate.Text = "Comparison Date"
        Me.lblCompareDate.TextSize = New System.Drawing.Size(89, 13)
        '
        'LayoutControlItem48
        '
        Me.LayoutControlItem48.Control = Me.calcComparePrice
        Me.LayoutControlItem48.CustomizationFormText = "Unit Price"
        Me.LayoutControlItem48.Location = New System.Drawing.Point(244, 73)
        Me.LayoutControlItem48.Name = "LayoutControlItem48"
        Me.LayoutControlItem48.Size = New System.Drawing.Size(215, 24)
        Me.LayoutControlItem48.Text = "Unit Price"
        Me.LayoutControlItem48.TextSize = New System.Drawing.Size(89, 13)
        '
        'EmptySpaceItem9
        '
        Me.EmptySpaceItem9.AllowHotTrack = False
        Me.EmptySpaceItem9.CustomizationFormText = "EmptySpaceItem9"
        Me.EmptySpaceItem9.Location = New System.Drawing.Point(244, 18)
        Me.EmptySpaceItem9.Name = "EmptySpaceItem9"
        Me.EmptySpaceItem9.Size = New System.Drawing.Size(215, 31)
        Me.EmptySpaceItem9.Text = "EmptySpaceItem9"
        Me.EmptySpaceItem9.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem34
        '
        Me.EmptySpaceItem34.AllowHotTrack = False
        Me.EmptySpaceItem34.CustomizationFormText = "EmptySpaceItem34"
        Me.EmptySpaceItem34.Location = New System.Drawing.Point(244, 97)
        Me.EmptySpaceItem34.Name = "EmptySpaceItem34"
        Me.EmptySpaceItem34.Size = New System.Drawing.Size(215, 100)
        Me.EmptySpaceItem34.Text = "EmptySpaceItem34"
        Me.EmptySpaceItem34.TextSize = New System.Drawing.Size(0, 0)
        '
        'tabAssetsUsedOn
        '
        Me.tabAssetsUsedOn.CustomizationFormText = "Equipment"
        Me.tabAssetsUsedOn.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblAssets, Me.LayoutControlItem46, Me.EmptySpaceItem1, Me.EmptySpaceItem4})
        Me.tabAssetsUsedOn.Location = New System.Drawing.Point(0, 0)
        Me.tabAssetsUsedOn.Name = "tabAssetsUsedOn"
        Me.tabAssetsUsedOn.Size = New System.Drawing.Size(459, 197)
        Me.tabAssetsUsedOn.Text = "Equipment Used On"
        '
        'lblAssets
        '
        Me.lblAssets.Control = Me.gridAssets
        Me.lblAssets.CustomizationFormText = "lblAssets"
        Me.lblAssets.Location = New System.Drawing.Point(79, 0)
        Me.lblAssets.Name = "lblAssets"
        Me.lblAssets.Size = New System.Drawing.Size(252, 174)
        Me.lblAssets.Text = "lblAssets"
        Me.lblAssets.TextSize = New System.Drawing.Size(0, 0)
        Me.lblAssets.TextToControlDistance = 0
        Me.lblAssets.TextVisible = False
        '
        'LayoutControlItem46
        '
        Me.LayoutControlItem46.Control = Me.dataAssets
        Me.LayoutControlItem46.CustomizationFormText = "LayoutControlItem46"
        Me.LayoutControlItem46.Location = New System.Drawing.Point(79, 174)
        Me.LayoutControlItem46.Name = "LayoutControlItem46"
        Me.LayoutControlItem46.Size = New System.Drawing.Size(252, 23)
        Me.LayoutControlItem46.Text = "LayoutControlItem46"
        Me.LayoutControlItem46.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem46.TextToControlDistance = 0
        Me.LayoutControlItem46.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(331, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(128, 197)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(79, 197)
        Me.EmptySpaceItem4.Text = "EmptySpaceItem4"
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'TabbedControlGroup2
        '
        Me.TabbedControlGroup2.CustomizationFormText = "TabbedControlGroup2"
        Me.TabbedControlGroup2.Location = New System.Drawing.Point(0, 257)
        Me.TabbedControlGroup2.Name = "TabbedControlGroup2"
        Me.TabbedControlGroup2.SelectedTabPage = Me.groupInventory
        Me.TabbedControlGroup2.SelectedTabPageIndex = 0
        Me.TabbedControlGroup2.Size = New System.Drawing.Size(510, 200)
        Me.TabbedControlGroup2.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupInventory, Me.LayoutControlGroup7, Me.LayoutControlGroup8})
        Me.TabbedControlGroup2.Text = "TabbedControlGroup2"
        '
        'groupInventory
        '
        Me.groupInventory.CustomizationFormText = "Inventory Management"
    End Sub
End Class
