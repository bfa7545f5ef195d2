Partial Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentIdentificationGroup()
        Dim SuperToolTip405 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem417 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem417 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip406 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem418 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem418 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip172 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem173 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem173 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip173 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem174 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem174 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        '
        'ToolTipTitleItem417
        '
        ToolTipTitleItem417.Text = "Check Reference"
        '
        'ToolTipItem417
        '
        ToolTipItem417.LeftIndent = 6
        ToolTipItem417.Text = "Checks to see if the supplied reference is unique in the database"
        '
        'SuperToolTip405
        '
        SuperToolTip405.Items.Add(ToolTipTitleItem417)
        SuperToolTip405.Items.Add(ToolTipItem417)
        Me.btnCheckReference.SuperTip = SuperToolTip405
        Me.btnCheckReference.TabIndex = 30
        Me.btnCheckReference.Text = "Check"
        '
        'btnAutoReference
        '
        Me.btnAutoReference.Location = New System.Drawing.Point(311, 43)
        Me.btnAutoReference.Name = "btnAutoReference"
        Me.btnAutoReference.Size = New System.Drawing.Size(86, 22)
        Me.btnAutoReference.StyleController = Me.LayoutControl1
        '
        'ToolTipTitleItem418
        '
        ToolTipTitleItem418.Text = "Auto Reference"
        '
        'ToolTipItem418
        '
        ToolTipItem418.LeftIndent = 6
        ToolTipItem418.Text = "Creates a reference ID from the description field"
        '
        'SuperToolTip406
        '
        SuperToolTip406.Items.Add(ToolTipTitleItem418)
        SuperToolTip406.Items.Add(ToolTipItem418)
        Me.btnAutoReference.SuperTip = SuperToolTip406
        Me.btnAutoReference.TabIndex = 29
        Me.btnAutoReference.Text = "Auto"
        '
        'txtModelNo
        '
        Me.txtModelNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "ModelNo", True))
        Me.txtModelNo.Location = New System.Drawing.Point(119, 117)
        Me.txtModelNo.MenuManager = Me.RibbonControl1
        Me.txtModelNo.Name = "txtModelNo"
        Me.txtModelNo.Size = New System.Drawing.Size(138, 20)
        Me.txtModelNo.StyleController = Me.LayoutControl1
        Me.txtModelNo.TabIndex = 7
        '
        'txtDescription
        '
        Me.txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Description", True))
        Me.txtDescription.Location = New System.Drawing.Point(119, 69)
        Me.txtDescription.MenuManager = Me.RibbonControl1
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(242, 20)
        Me.txtDescription.StyleController = Me.LayoutControl1
        Me.txtDescription.TabIndex = 5
        '
        'txtReference
        '
        Me.txtReference.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Reference", True))
        Me.txtReference.Location = New System.Drawing.Point(119, 43)
        Me.txtReference.MenuManager = Me.RibbonControl1
        Me.txtReference.Name = "txtReference"
        Me.txtReference.Size = New System.Drawing.Size(135, 20)
        Me.txtReference.StyleController = Me.LayoutControl1
        Me.txtReference.TabIndex = 4
        '
        'cboManufacturer
        '
        Me.cboManufacturer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Manufacturer", True))
        Me.cboManufacturer.Location = New System.Drawing.Point(119, 93)
        Me.cboManufacturer.MenuManager = Me.RibbonControl1
        Me.cboManufacturer.Name = "cboManufacturer"
        Me.cboManufacturer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboManufacturer.Size = New System.Drawing.Size(242, 20)
        Me.cboManufacturer.StyleController = Me.LayoutControl1
        Me.cboManufacturer.TabIndex = 6
        '
        'cboClassification
        '
        Me.cboClassification.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Classification", True))
        Me.cboClassification.Location = New System.Drawing.Point(119, 212)
        Me.cboClassification.MenuManager = Me.RibbonControl1
        Me.cboClassification.Name = "cboClassification"
        Me.cboClassification.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboClassification.Size = New System.Drawing.Size(242, 20)
        Me.cboClassification.StyleController = Me.LayoutControl1
        Me.cboClassification.TabIndex = 12
        '
        'cboAccount
        '
        Me.cboAccount.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Account", True))
        Me.cboAccount.Location = New System.Drawing.Point(119, 236)
        Me.cboAccount.MenuManager = Me.RibbonControl1
        Me.cboAccount.Name = "cboAccount"
        Me.cboAccount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboAccount.Size = New System.Drawing.Size(242, 20)
        Me.cboAccount.StyleController = Me.LayoutControl1
        ToolTipTitleItem173.Text = "Select Account"
        ToolTipItem173.LeftIndent = 6
        ToolTipItem173.Text = "Select an account from a list"
        SuperToolTip172.Items.Add(ToolTipTitleItem173)
        SuperToolTip172.Items.Add(ToolTipItem173)
        Me.cboAccount.SuperTip = SuperToolTip172
        Me.cboAccount.TabIndex = 13
        '
        'txtAssignedTo
        '
        Me.txtAssignedTo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "AssignedTo", True))
        Me.txtAssignedTo.Location = New System.Drawing.Point(119, 260)
        Me.txtAssignedTo.MenuManager = Me.RibbonControl1
        Me.txtAssignedTo.Name = "txtAssignedTo"
        Me.txtAssignedTo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtAssignedTo.Size = New System.Drawing.Size(242, 20)
        Me.txtAssignedTo.StyleController = Me.LayoutControl1
        ToolTipTitleItem174.Text = "Select Assignment"
        ToolTipItem174.LeftIndent = 6
        ToolTipItem174.Text = "Select an assignment from the database"
        SuperToolTip173.Items.Add(ToolTipTitleItem174)
        SuperToolTip173.Items.Add(ToolTipItem174)
        Me.txtAssignedTo.SuperTip = SuperToolTip173
        Me.txtAssignedTo.TabIndex = 14
        '
        'cboLeaseCompany
        '
        Me.cboLeaseCompany.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "LeaseCompany", True))
        Me.cboLeaseCompany.Location = New System.Drawing.Point(119, 357)
        Me.cboLeaseCompany.MenuManager = Me.RibbonControl1
        Me.cboLeaseCompany.Name = "cboLeaseCompany"
        Me.cboLeaseCompany.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboLeaseCompany.Size = New System.Drawing.Size(238, 20)
        Me.cboLeaseCompany.StyleController = Me.LayoutControl1
        Me.cboLeaseCompany.TabIndex = 49
        '
        'cboSpecialField
        '
        Me.cboSpecialField.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Special", True))
        Me.cboSpecialField.Location = New System.Drawing.Point(604, 139)
        Me.cboSpecialField.MenuManager = Me.RibbonControl1
        Me.cboSpecialField.Name = "cboSpecialField"
        Me.cboSpecialField.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSpecialField.Size = New System.Drawing.Size(240, 20)
        Me.cboSpecialField.StyleController = Me.LayoutControl1
        Me.cboSpecialField.TabIndex = 20
        '
        'cboLocation
        '
        Me.cboLocation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Location", True))
        Me.cboLocation.Location = New System.Drawing.Point(604, 212)
        Me.cboLocation.MenuManager = Me.RibbonControl1
        Me.cboLocation.Name = "cboLocation"
        Me.cboLocation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboLocation.Size = New System.Drawing.Size(237, 20)
        Me.cboLocation.StyleController = Me.LayoutControl1
        Me.cboLocation.TabIndex = 9
        '
        'cboBuilding
        '
        Me.cboBuilding.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Building", True))
        Me.cboBuilding.Location = New System.Drawing.Point(604, 236)
        Me.cboBuilding.MenuManager = Me.RibbonControl1
        Me.cboBuilding.Name = "cboBuilding"
        Me.cboBuilding.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboBuilding.Size = New System.Drawing.Size(237, 20)
        Me.cboBuilding.StyleController = Me.LayoutControl1
        Me.cboBuilding.TabIndex = 10
        '
        'cboRoom
        '
        Me.cboRoom.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Room", True))
        Me.cboRoom.Location = New System.Drawing.Point(604, 260)
        Me.cboRoom.MenuManager = Me.RibbonControl1
        Me.cboRoom.Name = "cboRoom"
        Me.cboRoom.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboRoom.Size = New System.Drawing.Size(237, 20)
        Me.cboRoom.StyleController = Me.LayoutControl1
        Me.cboRoom.TabIndex = 11
        '
        'dateWarrantyStart
        '
        Me.dateWarrantyStart.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "WarrantyStart", True))
        Me.dateWarrantyStart.EditValue = Nothing
        Me.dateWarrantyStart.Location = New System.Drawing.Point(604, 333)
        Me.dateWarrantyStart.MenuManager = Me.RibbonControl1
        Me.dateWarrantyStart.Name = "dateWarrantyStart"
        Me.dateWarrantyStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateWarrantyStart.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateWarrantyStart.Size = New System.Drawing.Size(102, 20)
        Me.dateWarrantyStart.StyleController = Me.LayoutControl1
        Me.dateWarrantyStart.TabIndex = 46
        '
        'dateWarrantlyEnd
        '
        Me.dateWarrantlyEnd.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "WarrantyEnd", True))
        Me.dateWarrantlyEnd.EditValue = Nothing
        Me.dateWarrantlyEnd.Location = New System.Drawing.Point(805, 333)
        Me.dateWarrantlyEnd.MenuManager = Me.RibbonControl1
        Me.dateWarrantlyEnd.Name = "dateWarrantlyEnd"
        Me.dateWarrantlyEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateWarrantlyEnd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateWarrantlyEnd.Size = New System.Drawing.Size(110, 20)
        Me.dateWarrantlyEnd.StyleController = Me.LayoutControl1
        Me.dateWarrantlyEnd.TabIndex = 47
        '
        'txtVendor
        '
        Me.txtVendor.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "VendorName", True))
        Me.txtVendor.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsAssets, "VendorID", True))
        Me.txtVendor.Location = New System.Drawing.Point(604, 115)
        Me.txtVendor.MenuManager = Me.RibbonControl1
        Me.txtVendor.Name = "txtVendor"
        Me.txtVendor.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(2, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.txtVendor.Properties.ReadOnly = True
        Me.txtVendor.Size = New System.Drawing.Size(240, 20)
        Me.txtVendor.StyleController = Me.LayoutControl1
        Me.txtVendor.TabIndex = 19
        '
        'txtSafetyIns
        '
        Me.txtSafetyIns.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsAssets, "SafetyInsID", True))
        Me.txtSafetyIns.Location = New System.Drawing.Point(604, 91)
        Me.txtSafetyIns.MenuManager = Me.RibbonControl1
        Me.txtSafetyIns.Name = "txtSafetyIns"
        Me.txtSafetyIns.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(2, DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.txtSafetyIns.Properties.ReadOnly = True
        Me.txtSafetyIns.Size = New System.Drawing.Size(240, 20)
        Me.txtSafetyIns.StyleController = Me.LayoutControl1
        Me.txtSafetyIns.TabIndex = 15
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupIdentification, Me.groupLocation, Me.groupAssignments, Me.groupGeneral, Me.groupOwnership, Me.groupWarranty})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1013, 477)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'groupIdentification
        '
        Me.groupIdentification.CustomizationFormText = "Identification"
        Me.groupIdentification.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblReference, Me.lblDescription, Me.lblManufacturer, Me.lblModelNo, Me.lblSerialNo, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.EmptySpaceItem2, Me.LayoutControlItem5, Me.lblAssetNo, Me.EmptySpaceItem3, Me.EmptySpaceItem12, Me.LayoutControlItem62})
        Me.groupIdentification.Location = New System.Drawing.Point(0, 0)
        Me.groupIdentification.Name = "groupIdentification"
        Me.groupIdentification.Size = New System.Drawing.Size(485, 169)
        Me.groupIdentification.Text = "Identification"
        '
        'lblReference
        '
        Me.lblReference.Control = Me.txtReference
        Me.lblReference.CustomizationFormText = "Reference ID:"
        Me.lblReference.Location = New System.Drawing.Point(0, 0)
        Me.lblReference.Name = "lblReference"
        Me.lblReference.Size = New System.Drawing.Size(234, 26)
        Me.lblReference.Text = "Reference ID:"
        Me.lblReference.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblDescription
        '
        Me.lblDescription.Control = Me.txtDescription
        Me.lblDescription.CustomizationFormText = "Description"
        Me.lblDescription.Location = New System.Drawing.Point(0, 26)
        Me.lblDescription.Name = "lblDescription"
        Me.lblDescription.Size = New System.Drawing.Size(341, 24)
        Me.lblDescription.Text = "Description"
        Me.lblDescription.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblManufacturer
        '
        Me.lblManufacturer.Control = Me.cboManufacturer
        Me.lblManufacturer.CustomizationFormText = "Manufacturer"
        Me.lblManufacturer.Location = New System.Drawing.Point(0, 50)
        Me.lblManufacturer.Name = "lblManufacturer"
        Me.lblManufacturer.Size = New System.Drawing.Size(341, 24)
        Me.lblManufacturer.Text = "Manufacturer"
        Me.lblManufacturer.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblModelNo
        '
        Me.lblModelNo.Control = Me.txtModelNo
        Me.lblModelNo.CustomizationFormText = "Model No"
        Me.lblModelNo.Location = New System.Drawing.Point(0, 74)
        Me.lblModelNo.Name = "lblModelNo"
        Me.lblModelNo.Size = New System.Drawing.Size(237, 24)
        Me.lblModelNo.Text = "Model No"
        Me.lblModelNo.TextSize = New System.Drawing.Size(92, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnAutoReference
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(287, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(90, 26)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.btnCheckReference
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(377, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(84, 26)
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.btnManufacturer
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(374, 48)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(87, 26)
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(374, 26)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(87, 22)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.ckInService
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(237, 98)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(116, 28)
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        '
        'lblAssetNo
        '
        Me.lblAssetNo.Control = Me.txtAssetNo
        Me.lblAssetNo.CustomizationFormText = "Asset No"
        Me.lblAssetNo.Location = New System.Drawing.Point(237, 74)
        Me.lblAssetNo.Name = "lblAssetNo"
        Me.lblAssetNo.Size = New System.Drawing.Size(224, 24)
        Me.lblAssetNo.Text = "Asset No"
        Me.lblAssetNo.TextSize = New System.Drawing.Size(92, 13)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(234, 0)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(53, 26)
        Me.EmptySpaceItem3.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem12
        '
        Me.EmptySpaceItem12.AllowHotTrack = False
        Me.EmptySpaceItem12.CustomizationFormText = "EmptySpaceItem12"
        Me.EmptySpaceItem12.Location = New System.Drawing.Point(341, 26)
        Me.EmptySpaceItem12.Name = "EmptySpaceItem12"
        Me.EmptySpaceItem12.Size = New System.Drawing.Size(33, 48)
        Me.EmptySpaceItem12.Text = "EmptySpaceItem12"
        Me.EmptySpaceItem12.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem62
        '
        Me.LayoutControlItem62.Control = Me.ckSelected
        Me.LayoutControlItem62.CustomizationFormText = "LayoutControlItem62"
        Me.LayoutControlItem62.Location = New System.Drawing.Point(353, 98)
        Me.LayoutControlItem62.Name = "LayoutControlItem62"
        Me.LayoutControlItem62.Size = New System.Drawing.Size(108, 28)
        Me.LayoutControlItem62.Text = "LayoutControlItem62"
        Me.LayoutControlItem62.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem62.TextToControlDistance = 0
        Me.LayoutControlItem62.TextVisible = False
        '
        'groupLocation
        '
        Me.groupLocation.CustomizationFormText = "Location"
        Me.groupLocation.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblLocation, Me.lblBuilding, Me.lblRoom, Me.LayoutControlItem13, Me.LayoutControlItem14, Me.LayoutControlItem15, Me.EmptySpaceItem15})
        Me.groupLocation.Location = New System.Drawing.Point(485, 169)
        Me.groupLocation.Name = "groupLocation"
        Me.groupLocation.Size = New System.Drawing.Size(508, 121)
        Me.groupLocation.Text = "Location"
        '
        'lblLocation
        '
        Me.lblLocation.Control = Me.cboLocation
        Me.lblLocation.CustomizationFormText = "Location"
        Me.lblLocation.Location = New System.Drawing.Point(0, 0)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(336, 24)
        Me.lblLocation.Text = "Location"
        Me.lblLocation.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblBuilding
        '
        Me.lblBuilding.Control = Me.cboBuilding
        Me.lblBuilding.CustomizationFormText = "Building"
        Me.lblBuilding.Location = New System.Drawing.Point(0, 24)
        Me.lblBuilding.Name = "lblBuilding"
        Me.lblBuilding.Size = New System.Drawing.Size(336, 24)
        Me.lblBuilding.Text = "Building"
        Me.lblBuilding.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblRoom
        '
        Me.lblRoom.Control = Me.cboRoom
        Me.lblRoom.CustomizationFormText = "Room"
        Me.lblRoom.Location = New System.Drawing.Point(0, 48)
        Me.lblRoom.Name = "lblRoom"
        Me.lblRoom.Size = New System.Drawing.Size(336, 30)
        Me.lblRoom.Text = "Room"
        Me.lblRoom.TextSize = New System.Drawing.Size(92, 13)
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.btnLocation
        Me.LayoutControlItem13.CustomizationFormText = "LayoutControlItem13"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(370, 0)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(114, 26)
        Me.LayoutControlItem13.Text = "LayoutControlItem13"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextToControlDistance = 0
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.btnBuilding
        Me.LayoutControlItem14.CustomizationFormText = "LayoutControlItem14"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(370, 26)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(114, 26)
        Me.LayoutControlItem14.Text = "LayoutControlItem14"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextToControlDistance = 0
        Me.LayoutControlItem14.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.btnRoom
        Me.LayoutControlItem15.CustomizationFormText = "LayoutControlItem15"
        Me.LayoutControlItem15.Location = New System.Drawing.Point(370, 52)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(114, 26)
        Me.LayoutControlItem15.Text = "LayoutControlItem15"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextToControlDistance = 0
        Me.LayoutControlItem15.TextVisible = False
        '
        'EmptySpaceItem15
        '
        Me.EmptySpaceItem15.AllowHotTrack = False
        Me.EmptySpaceItem15.CustomizationFormText = "EmptySpaceItem15"
        Me.EmptySpaceItem15.Location = New System.Drawing.Point(336, 0)
        Me.EmptySpaceItem15.Name = "EmptySpaceItem15"
        Me.EmptySpaceItem15.Size = New System.Drawing.Size(34, 78)
        Me.EmptySpaceItem15.Text = "EmptySpaceItem15"
        Me.EmptySpaceItem15.TextSize = New System.Drawing.Size(0, 0)
        '
        'groupAssignments
        '
        Me.groupAssignments.CustomizationFormText = "Assignments"
        Me.groupAssignments.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblClassification, Me.lblAccount, Me.lblAssignedTo, Me.LayoutControlItem10, Me.LayoutControlItem11, Me.LayoutControlItem12, Me.EmptySpaceItem11})
        Me.groupAssignments.Location = New System.Drawing.Point(0, 169)
        Me.groupAssignments.Name = "groupAssignments"
        Me.groupAssignments.Size = New System.Drawing.Size(485, 121)
        Me.groupAssignments.Text = "Assignments"
        '
        'lblClassification
        '
        Me.lblClassification.Control = Me.cboClassification
        Me.lblClassification.CustomizationFormText = "Classification"
        Me.lblClassification.Location = New System.Drawing.Point(0, 0)
        Me.lblClassification.Name = "lblClassification"
        Me.lblClassification.Size = New System.Drawing.Size(341, 24)
        Me.lblClassification.Text = "Classification"
        Me.lblClassification.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblAccount
        '
        Me.lblAccount.Control = Me.cboAccount
        Me.lblAccount.CustomizationFormText = "Account"
        Me.lblAccount.Location = New System.Drawing.Point(0, 24)
        Me.lblAccount.Name = "lblAccount"
        Me.lblAccount.Size = New System.Drawing.Size(341, 24)
        Me.lblAccount.Text = "Account"
        Me.lblAccount.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblAssignedTo
        '
        Me.lblAssignedTo.Control = Me.txtAssignedTo
        Me.lblAssignedTo.CustomizationFormText = "Assigned To"
        Me.lblAssignedTo.Location = New System.Drawing.Point(0, 48)
        Me.lblAssignedTo.Name = "lblAssignedTo"
        Me.lblAssignedTo.Size = New System.Drawing.Size(341, 30)
        Me.lblAssignedTo.Text = "Assigned To"
        Me.lblAssignedTo.TextSize = New System.Drawing.Size(92, 13)
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.btnClassification
        Me.LayoutControlItem10.CustomizationFormText = "LayoutControlItem10"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(372, 0)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(89, 26)
        Me.LayoutControlItem10.Text = "LayoutControlItem10"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextToControlDistance = 0
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.btnAccount
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem11"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(372, 26)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(89, 26)
        Me.LayoutControlItem11.Text = "LayoutControlItem11"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextToControlDistance = 0
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.btnMechanic
        Me.LayoutControlItem12.CustomizationFormText = "LayoutControlItem12"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(372, 52)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(89, 26)
        Me.LayoutControlItem12.Text = "LayoutControlItem12"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextToControlDistance = 0
        Me.LayoutControlItem12.TextVisible = False
        '
        'EmptySpaceItem11
        '
        Me.EmptySpaceItem11.AllowHotTrack = False
        Me.EmptySpaceItem11.CustomizationFormText = "EmptySpaceItem11"
        Me.EmptySpaceItem11.Location = New System.Drawing.Point(341, 0)
        Me.EmptySpaceItem11.Name = "EmptySpaceItem11"
        Me.EmptySpaceItem11.Size = New System.Drawing.Size(31, 78)
        Me.EmptySpaceItem11.Text = "EmptySpaceItem11"
        Me.EmptySpaceItem11.TextSize = New System.Drawing.Size(0, 0)
        '
        'groupGeneral
        '
        Me.groupGeneral.CustomizationFormText = "General"
        Me.groupGeneral.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblSafetyIns, Me.lblVendor, Me.lblSpecialField, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.EmptySpaceItem7, Me.EmptySpaceItem14, Me.lblMeterReading, Me.lblMeterType, Me.lbldateService})
        Me.groupGeneral.Location = New System.Drawing.Point(485, 0)
        Me.groupGeneral.Name = "groupGeneral"
        Me.groupGeneral.Size = New System.Drawing.Size(508, 169)
        Me.groupGeneral.Text = "General"
        '
        'lblSafetyIns
        '
        Me.lblSafetyIns.Control = Me.txtSafetyIns
        Me.lblSafetyIns.CustomizationFormText = "Safety Instuctions"
        Me.lblSafetyIns.Location = New System.Drawing.Point(0, 48)
        Me.lblSafetyIns.Name = "lblSafetyIns"
        Me.lblSafetyIns.Size = New System.Drawing.Size(345, 26)
        Me.lblSafetyIns.Text = "Safety Instuctions"
        Me.lblSafetyIns.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblVendor
        '
        Me.lblVendor.Control = Me.txtVendor
        Me.lblVendor.CustomizationFormText = "Vendor"
        Me.lblVendor.Location = New System.Drawing.Point(0, 24)
        Me.lblVendor.Name = "lblVendor"
        Me.lblVendor.Size = New System.Drawing.Size(345, 24)
        Me.lblVendor.Text = "Vendor"
        Me.lblVendor.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblSpecialField
        '
        Me.lblSpecialField.Control = Me.cboSpecialField
        Me.lblSpecialField.CustomizationFormText = "Special Field"
        Me.lblSpecialField.Location = New System.Drawing.Point(0, 0)
        Me.lblSpecialField.Name = "lblSpecialField"
        Me.lblSpecialField.Size = New System.Drawing.Size(345, 24)
        Me.lblSpecialField.Text = "Special Field"
        Me.lblSpecialField.TextSize = New System.Drawing.Size(92, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btnVendor
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(376, 24)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(88, 24)
        Me.LayoutControlItem6.Text = "LayoutControlItem6"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextToControlDistance = 0
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btnSafetyIns
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(376, 48)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(88, 26)
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnSpecialField
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem8"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(376, 0)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(88, 24)
        Me.LayoutControlItem8.Text = "LayoutControlItem8"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextToControlDistance = 0
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.ckActive
        Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(231, 98)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(114, 28)
        Me.LayoutControlItem9.Text = "LayoutControlItem9"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextToControlDistance = 0
        Me.LayoutControlItem9.TextVisible = False
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.CustomizationFormText = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(345, 26)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(31, 48)
        Me.EmptySpaceItem7.Text = "EmptySpaceItem7"
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem14
        '
        Me.EmptySpaceItem14.AllowHotTrack = False
        Me.EmptySpaceItem14.CustomizationFormText = "EmptySpaceItem14"
        Me.EmptySpaceItem14.Location = New System.Drawing.Point(464, 24)
        Me.EmptySpaceItem14.Name = "EmptySpaceItem14"
        Me.EmptySpaceItem14.Size = New System.Drawing.Size(20, 78)
        Me.EmptySpaceItem14.Text = "EmptySpaceItem14"
        Me.EmptySpaceItem14.TextSize = New System.Drawing.Size(0, 0)
        '
        'lblMeterReading
        '
        Me.lblMeterReading.Control = Me.txtMeterReading
        Me.lblMeterReading.CustomizationFormText = "Meter Reading"
        Me.lblMeterReading.Location = New System.Drawing.Point(284, 74)
        Me.lblMeterReading.Name = "lblMeterReading"
        Me.lblMeterReading.Size = New System.Drawing.Size(62, 24)
        Me.lblMeterReading.Text = "Meter Reading"
        Me.lblMeterReading.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblMeterType
        '
        Me.lblMeterType.Control = Me.cboMeterType
        Me.lblMeterType.CustomizationFormText = "Meter Type"
        Me.lblMeterType.Location = New System.Drawing.Point(0, 74)
        Me.lblMeterType.Name = "lblMeterType"
        Me.lblMeterType.Size = New System.Drawing.Size(295, 24)
        Me.lblMeterType.Text = "Meter Type"
        Me.lblMeterType.TextSize = New System.Drawing.Size(92, 13)
        '
        'lbldateService
        '
        Me.lbldateService.Control = Me.dateService
        Me.lbldateService.CustomizationFormText = "Service Date"
        Me.lbldateService.Location = New System.Drawing.Point(346, 74)
        Me.lbldateService.Name = "lbldateService"
        Me.lbldateService.Size = New System.Drawing.Size(138, 24)
        Me.lbldateService.Text = "Service Date"
        Me.lbldateService.TextSize = New System.Drawing.Size(92, 13)
        '
        'groupOwnership
        '
        Me.groupOwnership.ButtonPaintStyle = DevExpress.XtraEditors.ButtonPaintStyle.Flat
        Me.groupOwnership.CustomizationFormText = "Ownership"
        Me.groupOwnership.ExpandButtonVisible = True
        Me.groupOwnership.ExpandButtonLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.groupOwnership.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblOwnerType, Me.lblLeaseCompany, Me.lblPONo, Me.LayoutControlItem17, Me.LayoutControlItem18, Me.EmptySpaceItem6})
        Me.groupOwnership.Location = New System.Drawing.Point(0, 290)
        Me.groupOwnership.Name = "groupOwnership"
        Me.groupOwnership.Size = New System.Drawing.Size(485, 124)
        Me.groupOwnership.Text = "Ownership"
        Me.groupOwnership.TextCollapseStyle = DevExpress.Utils.TextCollapseStyle.Cut
        '
        'lblOwnerType
        '
        Me.lblOwnerType.Control = Me.cboOwnerType
        Me.lblOwnerType.CustomizationFormText = "Owner Type"
        Me.lblOwnerType.Location = New System.Drawing.Point(0, 0)
        Me.lblOwnerType.Name = "lblOwnerType"
        Me.lblOwnerType.Size = New System.Drawing.Size(340, 24)
        Me.lblOwnerType.Text = "Owner Type"
        Me.lblOwnerType.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblLeaseCompany
        '
        Me.lblLeaseCompany.Control = Me.cboLeaseCompany
        Me.lblLeaseCompany.CustomizationFormText = "Leased From"
        Me.lblLeaseCompany.Location = New System.Drawing.Point(0, 24)
        Me.lblLeaseCompany.Name = "lblLeaseCompany"
        Me.lblLeaseCompany.Size = New System.Drawing.Size(340, 42)
        Me.lblLeaseCompany.Text = "Leased From"
        Me.lblLeaseCompany.TextSize = New System.Drawing.Size(92, 13)
        '
        'lblPONo
        '
        Me.lblPONo.Control = Me.txtPONumber
        Me.lblPONo.CustomizationFormText = "PO Number"
        Me.lblPONo.Location = New System.Drawing.Point(0, 66)
        Me.lblPONo.Name = "lblPONo"
        Me.lblPONo.Size = New System.Drawing.Size(340, 24)
        Me.lblPONo.Text = "PO Number"
        Me.lblPONo.TextSize = New System.Drawing.Size(92, 13)
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.btnOwnerType
        Me.LayoutControlItem17.CustomizationFormText = "LayoutControlItem17"
        Me.LayoutControlItem17.Location = New System.Drawing.Point(340, 0)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(92, 26)
        Me.LayoutControlItem17.Text = "LayoutControlItem17"
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextToControlDistance = 0
        Me.LayoutControlItem17.TextVisible = False
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.btnLeaseFrom
        Me.LayoutControlItem18.CustomizationFormText = "LayoutControlItem18"
        Me.LayoutControlItem18.Location = New System.Drawing.Point(340, 26)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(92, 40)
        Me.LayoutControlItem18.Text = "LayoutControlItem18"
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem18.TextToControlDistance = 0
        Me.LayoutControlItem18.TextVisible = False
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.CustomizationFormText = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(340, 66)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(92, 24)
        Me.EmptySpaceItem6.Text = "EmptySpaceItem6"
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'groupWarranty
        '
        Me.groupWarranty.ButtonPaintStyle = DevExpress.XtraEditors.ButtonPaintStyle.Flat
        Me.groupWarranty.CustomizationFormText = "Warranty"
        Me.groupWarranty.ExpandButtonVisible = True
        Me.groupWarranty.ExpandButtonLocation = DevExpress.Utils.GroupElementLocation.AfterText
        Me.groupWarranty.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblDateWarranty, Me.LayoutControlItem16})
        Me.groupWarranty.Location = New System.Drawing.Point(485, 290)
        Me.groupWarranty.Name = "groupWarranty"
        Me.groupWarranty.Size = New System.Drawing.Size(508, 92)
        Me.groupWarranty.Text = "Warranty"
        Me.groupWarranty.TextCollapseStyle = DevExpress.Utils.TextCollapseStyle.Cut
        '
        'lblDateWarranty
        '
        Me.lblDateWarranty.CustomizationFormText = "Warranty Period"
        Me.lblDateWarranty.Location = New System.Drawing.Point(0, 0)
        Me.lblDateWarranty.Name = "lblDateWarranty"
        Me.lblDateWarranty.Size = New System.Drawing.Size(493, 54)
        Me.lblDateWarranty.Text = "Warranty Period"
        Me.lblDateWarranty.TextSize = New System.Drawing.Size(92, 13)
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.lblWarrantyPeriod
        Me.LayoutControlItem16.CustomizationFormText = "LayoutControlItem16"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(217, 34)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(276, 20)
        Me.LayoutControlItem16.Text = "LayoutControlItem16"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextToControlDistance = 0
        Me.LayoutControlItem16.TextVisible = False

    End Sub
End Class
