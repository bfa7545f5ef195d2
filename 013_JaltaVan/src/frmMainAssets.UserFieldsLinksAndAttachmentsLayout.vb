Partial Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentUserFieldsLinksAndAttachmentsLayout()
        dataAttachments.Size = New System.Drawing.Size(205, 19)
        dataAttachments.StyleController = LayoutControl3
        dataAttachments.TabIndex = 27
        dataAttachments.Text = "DataNavigator2"
        dateAppraisalDate.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "AppDate", True))
        dateAppraisalDate.EditValue = Nothing
        dateAppraisalDate.Location = New System.Drawing.Point(533, 307)
        dateAppraisalDate.MenuManager = Me.RibbonControl1
        dateAppraisalDate.Name = "dateAppraisalDate"
        dateAppraisalDate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        dateAppraisalDate.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        dateAppraisalDate.Size = New System.Drawing.Size(114, 20)
        dateAppraisalDate.StyleController = LayoutControl3
        dateAppraisalDate.TabIndex = 16
        dateVehicleRenewal.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "LicRenewal", True))
        dateVehicleRenewal.EditValue = Nothing
        dateVehicleRenewal.Location = New System.Drawing.Point(876, 307)
        dateVehicleRenewal.MenuManager = Me.RibbonControl1
        dateVehicleRenewal.Name = "dateVehicleRenewal"
        dateVehicleRenewal.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        dateVehicleRenewal.Size = New System.Drawing.Size(101, 20)
        dateVehicleRenewal.StyleController = LayoutControl3
        dateVehicleRenewal.TabIndex = 7
        txtVehicleState.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "LicState", True))
        txtVehicleState.Location = New System.Drawing.Point(876, 283)
        txtVehicleState.MenuManager = Me.RibbonControl1
        txtVehicleState.Name = "txtVehicleState"
        txtVehicleState.Size = New System.Drawing.Size(101, 20)
        txtVehicleState.StyleController = LayoutControl3
        txtVehicleState.TabIndex = 6
        txtVehicleLicense.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "LicenseNo", True))
        txtVehicleLicense.Location = New System.Drawing.Point(619, 307)
        txtVehicleLicense.MenuManager = Me.RibbonControl1
        txtVehicleLicense.Name = "txtVehicleLicense"
        txtVehicleLicense.Size = New System.Drawing.Size(152, 20)
        txtVehicleLicense.StyleController = LayoutControl3
        txtVehicleLicense.TabIndex = 5
        txtVehicleYear.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "LicYear", True))
        txtVehicleYear.Location = New System.Drawing.Point(619, 283)
        txtVehicleYear.MenuManager = Me.RibbonControl1
        txtVehicleYear.Name = "txtVehicleYear"
        txtVehicleYear.Size = New System.Drawing.Size(152, 20)
        txtVehicleYear.StyleController = LayoutControl3
        txtVehicleYear.TabIndex = 4
        txtOriginalValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "Cost", True))
        txtOriginalValue.Location = New System.Drawing.Point(533, 283)
        txtOriginalValue.MenuManager = Me.RibbonControl1
        txtOriginalValue.Name = "txtOriginalValue"
        txtOriginalValue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        txtOriginalValue.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        txtOriginalValue.Size = New System.Drawing.Size(114, 20)
        txtOriginalValue.StyleController = LayoutControl3
        txtOriginalValue.TabIndex = 14
        txtAppraisedValue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssets, "AppraisedValue", True))
        txtAppraisedValue.Location = New System.Drawing.Point(533, 331)
        txtAppraisedValue.MenuManager = Me.RibbonControl1
        txtAppraisedValue.Name = "txtAppraisedValue"
        txtAppraisedValue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        txtAppraisedValue.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        txtAppraisedValue.Size = New System.Drawing.Size(114, 20)
        txtAppraisedValue.StyleController = LayoutControl3
        txtAppraisedValue.TabIndex = 15
        txtSalvageValue.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "SalvageValue", True))
        txtSalvageValue.Location = New System.Drawing.Point(533, 355)
        txtSalvageValue.MenuManager = Me.RibbonControl1
        txtSalvageValue.Name = "txtSalvageValue"
        txtSalvageValue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        txtSalvageValue.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        txtSalvageValue.Size = New System.Drawing.Size(114, 20)
        txtSalvageValue.StyleController = LayoutControl3
        txtSalvageValue.TabIndex = 72
        txtUsefulLife.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssets, "LifeTime", True))
        txtUsefulLife.Location = New System.Drawing.Point(533, 379)
        txtUsefulLife.MenuManager = Me.RibbonControl1
        txtUsefulLife.Name = "txtUsefulLife"
        txtUsefulLife.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        txtUsefulLife.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        txtUsefulLife.Size = New System.Drawing.Size(114, 20)
        txtUsefulLife.StyleController = LayoutControl3
        txtUsefulLife.TabIndex = 78
        txtUser1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field1", True))
        txtUser1.Location = New System.Drawing.Point(335, 43)
        txtUser1.MenuManager = Me.RibbonControl1
        txtUser1.Name = "txtUser1"
        txtUser1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        txtUser1.Properties.MaxLength = 40
        txtUser1.Size = New System.Drawing.Size(263, 20)
        txtUser1.StyleController = LayoutControl3
        txtUser1.TabIndex = 9
        txtUser3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field3", True))
        txtUser3.Location = New System.Drawing.Point(335, 91)
        txtUser3.MenuManager = Me.RibbonControl1
        txtUser3.Name = "txtUser3"
        txtUser3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        txtUser3.Properties.MaxLength = 40
        txtUser3.Size = New System.Drawing.Size(263, 20)
        txtUser3.StyleController = LayoutControl3
        txtUser3.TabIndex = 19
        txtUser4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field4", True))
        txtUser4.Location = New System.Drawing.Point(335, 115)
        txtUser4.MenuManager = Me.RibbonControl1
        txtUser4.Name = "txtUser4"
        txtUser4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        txtUser4.Properties.MaxLength = 40
        txtUser4.Size = New System.Drawing.Size(263, 20)
        txtUser4.StyleController = LayoutControl3
        txtUser4.TabIndex = 20
        txtUser2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field2", True))
        txtUser2.Location = New System.Drawing.Point(335, 67)
        txtUser2.MenuManager = Me.RibbonControl1
        txtUser2.Name = "txtUser2"
        txtUser2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        txtUser2.Properties.MaxLength = 40
        txtUser2.Size = New System.Drawing.Size(263, 20)
        txtUser2.StyleController = LayoutControl3
        txtUser2.TabIndex = 18
        txtUser5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field5", True))
        txtUser5.Location = New System.Drawing.Point(730, 43)
        txtUser5.MenuManager = Me.RibbonControl1
        txtUser5.Name = "txtUser5"
        txtUser5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        txtUser5.Properties.MaxLength = 40
        txtUser5.Size = New System.Drawing.Size(259, 20)
        txtUser5.StyleController = LayoutControl3
        txtUser5.TabIndex = 17
        txtUser7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field7", True))
        txtUser7.Location = New System.Drawing.Point(730, 91)
        txtUser7.MenuManager = Me.RibbonControl1
        txtUser7.Name = "txtUser7"
        txtUser7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        txtUser7.Properties.MaxLength = 40
        txtUser7.Size = New System.Drawing.Size(259, 20)
        txtUser7.StyleController = LayoutControl3
        txtUser7.TabIndex = 22
        txtUser8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field8", True))
        txtUser8.Location = New System.Drawing.Point(730, 115)
        txtUser8.MenuManager = Me.RibbonControl1
        txtUser8.Name = "txtUser8"
        txtUser8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        txtUser8.Properties.MaxLength = 40
        txtUser8.Size = New System.Drawing.Size(259, 20)
        txtUser8.StyleController = LayoutControl3
        txtUser8.TabIndex = 23
        txtUser6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field6", True))
        txtUser6.Location = New System.Drawing.Point(730, 67)
        txtUser6.MenuManager = Me.RibbonControl1
        txtUser6.Name = "txtUser6"
        txtUser6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        txtUser6.Properties.MaxLength = 40
        txtUser6.Size = New System.Drawing.Size(259, 20)
        txtUser6.StyleController = LayoutControl3
        txtUser6.TabIndex = 21
        '
        'LayoutControlGroup3
        '
        Me.LayoutControlGroup3.CustomizationFormText = "LayoutControlGroup3"
        Me.LayoutControlGroup3.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup3.GroupBordersVisible = False
        Me.LayoutControlGroup3.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupUserFields, Me.TabbedControlGroup2, Me.grpDisposition})
        Me.LayoutControlGroup3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup3.Name = "LayoutControlGroup3"
        Me.LayoutControlGroup3.Size = New System.Drawing.Size(1013, 477)
        Me.LayoutControlGroup3.Text = "LayoutControlGroup3"
        Me.LayoutControlGroup3.TextVisible = False
        '
        'groupUserFields
        '
        Me.groupUserFields.CustomizationFormText = "Leasing - Ownership"
        Me.groupUserFields.ExpandButtonVisible = True
        Me.groupUserFields.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblUser1, Me.lblUser3, Me.EmptySpaceItem16, Me.lblUser2, Me.lblUser5, Me.lblUser6, Me.LayoutControlItem56, Me.LayoutControlItem57, Me.lblUser4, Me.lblUser7, Me.lblUser8})
        Me.groupUserFields.Location = New System.Drawing.Point(0, 0)
        Me.groupUserFields.Name = "groupUserFields"
        Me.groupUserFields.Size = New System.Drawing.Size(993, 139)
        Me.groupUserFields.Text = "Special Fields"
        '
        'lblUser1
        '
        Me.lblUser1.Control = Me.txtUser1
        Me.lblUser1.CustomizationFormText = "Lease Company"
        Me.lblUser1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title1", True))
        Me.lblUser1.Location = New System.Drawing.Point(210, 0)
        Me.lblUser1.Name = "lblUser1"
        Me.lblUser1.Size = New System.Drawing.Size(368, 24)
        Me.lblUser1.Text = "User Field 1"
        Me.lblUser1.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblUser3
        '
        Me.lblUser3.Control = Me.txtUser3
        Me.lblUser3.CustomizationFormText = "User Field 3"
        Me.lblUser3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title3", True))
        Me.lblUser3.Location = New System.Drawing.Point(210, 48)
        Me.lblUser3.Name = "lblUser3"
        Me.lblUser3.Size = New System.Drawing.Size(368, 24)
        Me.lblUser3.Text = "User Field 3"
        Me.lblUser3.TextSize = New System.Drawing.Size(98, 13)
        '
        'EmptySpaceItem16
        '
        Me.EmptySpaceItem16.AllowHotTrack = False
        Me.EmptySpaceItem16.CustomizationFormText = "EmptySpaceItem16"
        Me.EmptySpaceItem16.Location = New System.Drawing.Point(578, 0)
        Me.EmptySpaceItem16.Name = "EmptySpaceItem16"
        Me.EmptySpaceItem16.Size = New System.Drawing.Size(27, 96)
        Me.EmptySpaceItem16.Text = "EmptySpaceItem16"
        Me.EmptySpaceItem16.TextSize = New System.Drawing.Size(0, 0)
        '
        'lblUser2
        '
        Me.lblUser2.Control = Me.txtUser2
        Me.lblUser2.CustomizationFormText = "User Field 2"
        Me.lblUser2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title2", True))
        Me.lblUser2.Location = New System.Drawing.Point(210, 24)
        Me.lblUser2.Name = "lblUser2"
        Me.lblUser2.Size = New System.Drawing.Size(368, 24)
        Me.lblUser2.Text = "User Field 2"
        Me.lblUser2.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblUser5
        '
        Me.lblUser5.Control = Me.txtUser5
        Me.lblUser5.CustomizationFormText = "User Field 5"
        Me.lblUser5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title5", True))
        Me.lblUser5.Location = New System.Drawing.Point(605, 0)
        Me.lblUser5.Name = "lblUser5"
        Me.lblUser5.Size = New System.Drawing.Size(364, 24)
        Me.lblUser5.Text = "User Field 5"
        Me.lblUser5.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblUser6
        '
        Me.lblUser6.Control = Me.txtUser6
        Me.lblUser6.CustomizationFormText = "User Field 6"
        Me.lblUser6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title6", True))
        Me.lblUser6.Location = New System.Drawing.Point(605, 24)
        Me.lblUser6.Name = "lblUser6"
        Me.lblUser6.Size = New System.Drawing.Size(364, 24)
        Me.lblUser6.Text = "User Field 6"
        Me.lblUser6.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem56
        '
        Me.LayoutControlItem56.Control = Me.gridSpecial
        Me.LayoutControlItem56.CustomizationFormText = "LayoutControlItem56"
        Me.LayoutControlItem56.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem56.Name = "LayoutControlItem56"
        Me.LayoutControlItem56.Size = New System.Drawing.Size(210, 73)
        Me.LayoutControlItem56.Text = "LayoutControlItem56"
        Me.LayoutControlItem56.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem56.TextToControlDistance = 0
        Me.LayoutControlItem56.TextVisible = False
        '
        'LayoutControlItem57
        '
        Me.LayoutControlItem57.Control = Me.dataSpecial
        Me.LayoutControlItem57.CustomizationFormText = "LayoutControlItem57"
        Me.LayoutControlItem57.Location = New System.Drawing.Point(0, 73)
        Me.LayoutControlItem57.Name = "LayoutControlItem57"
        Me.LayoutControlItem57.Size = New System.Drawing.Size(210, 23)
        Me.LayoutControlItem57.Text = "LayoutControlItem57"
        Me.LayoutControlItem57.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem57.TextToControlDistance = 0
        Me.LayoutControlItem57.TextVisible = False
        '
        'lblUser4
        '
        Me.lblUser4.Control = Me.txtUser4
        Me.lblUser4.CustomizationFormText = "User Field 4"
        Me.lblUser4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title4", True))
        Me.lblUser4.Location = New System.Drawing.Point(210, 72)
        Me.lblUser4.Name = "lblUser4"
        Me.lblUser4.Size = New System.Drawing.Size(368, 24)
        Me.lblUser4.Text = "User Field 4"
        Me.lblUser4.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblUser7
        '
        Me.lblUser7.Control = Me.txtUser7
        Me.lblUser7.CustomizationFormText = "User Field 7"
        Me.lblUser7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title7", True))
        Me.lblUser7.Location = New System.Drawing.Point(605, 48)
        Me.lblUser7.Name = "lblUser7"
        Me.lblUser7.Size = New System.Drawing.Size(364, 24)
        Me.lblUser7.Text = "User Field 7"
        Me.lblUser7.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblUser8
        '
        Me.lblUser8.Control = Me.txtUser8
        Me.lblUser8.CustomizationFormText = "User Field 8"
        Me.lblUser8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title8", True))
        Me.lblUser8.Location = New System.Drawing.Point(605, 72)
        Me.lblUser8.Name = "lblUser8"
        Me.lblUser8.Size = New System.Drawing.Size(364, 24)
        Me.lblUser8.Text = "User Field 8"
        Me.lblUser8.TextSize = New System.Drawing.Size(98, 13)
        '
        'TabbedControlGroup2
        '
        Me.TabbedControlGroup2.CustomizationFormText = "TabbedControlGroup2"
        Me.TabbedControlGroup2.Location = New System.Drawing.Point(0, 206)
        Me.TabbedControlGroup2.Name = "TabbedControlGroup2"
        Me.TabbedControlGroup2.SelectedTabPage = Me.tabLinks
        Me.TabbedControlGroup2.SelectedTabPageIndex = 0
        Me.TabbedControlGroup2.Size = New System.Drawing.Size(993, 251)
        Me.TabbedControlGroup2.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.tabLinks, Me.layTabAttachments, Me.tabImage, Me.grpAppraisal, Me.groupProperty, Me.tabBarcode})
        Me.TabbedControlGroup2.Text = "TabbedControlGroup2"
        '
        'tabLinks
        '
        Me.tabLinks.CustomizationFormText = "Picture - Notes"
        Me.tabLinks.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupAssetLinks, Me.layGrpParentAsset, Me.LayoutControlItem66})
        Me.tabLinks.Location = New System.Drawing.Point(0, 0)
        Me.tabLinks.Name = "tabLinks"
        Me.tabLinks.Size = New System.Drawing.Size(969, 205)
        Me.tabLinks.Text = "Links Assets"
        '
        'groupAssetLinks
        '
        Me.groupAssetLinks.CustomizationFormText = "Linked Assets"
        Me.groupAssetLinks.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.EmptySpaceItem27, Me.lblLinkedAssets, Me.LayoutControlItem51, Me.LayoutControlItem54})
        Me.groupAssetLinks.Location = New System.Drawing.Point(0, 0)
        Me.groupAssetLinks.Name = "groupAssetLinks"
        Me.groupAssetLinks.Size = New System.Drawing.Size(531, 205)
        Me.groupAssetLinks.Text = "Linked Assets"
        '
        'EmptySpaceItem27
        '
        Me.EmptySpaceItem27.AllowHotTrack = False
        Me.EmptySpaceItem27.CustomizationFormText = "EmptySpaceItem27"
        Me.EmptySpaceItem27.Location = New System.Drawing.Point(320, 23)
        Me.EmptySpaceItem27.Name = "EmptySpaceItem27"
        Me.EmptySpaceItem27.Size = New System.Drawing.Size(187, 113)
        Me.EmptySpaceItem27.Text = "EmptySpaceItem27"
        Me.EmptySpaceItem27.TextSize = New System.Drawing.Size(0, 0)
        '
        'lblLinkedAssets
        '
        Me.lblLinkedAssets.Control = Me.gridLinked
        Me.lblLinkedAssets.CustomizationFormText = "lblLinkedAssets"
        Me.lblLinkedAssets.Location = New System.Drawing.Point(0, 0)
        Me.lblLinkedAssets.Name = "lblLinkedAssets"
        Me.lblLinkedAssets.Size = New System.Drawing.Size(320, 162)
        Me.lblLinkedAssets.Text = "lblLinkedAssets"
        Me.lblLinkedAssets.TextSize = New System.Drawing.Size(0, 0)
        Me.lblLinkedAssets.TextToControlDistance = 0
        Me.lblLinkedAssets.TextVisible = False
        '
        'LayoutControlItem51
        '
        Me.LayoutControlItem51.Control = Me.dataLinked
        Me.LayoutControlItem51.CustomizationFormText = "LayoutControlItem51"
        Me.LayoutControlItem51.Location = New System.Drawing.Point(320, 0)
        Me.LayoutControlItem51.Name = "LayoutControlItem51"
        Me.LayoutControlItem51.Size = New System.Drawing.Size(187, 23)
        Me.LayoutControlItem51.Text = "LayoutControlItem51"
        Me.LayoutControlItem51.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem51.TextToControlDistance = 0
        Me.LayoutControlItem51.TextVisible = False
        '
        'LayoutControlItem54
        '
        Me.LayoutControlItem54.Control = Me.btnOpenLinkedAsset
        Me.LayoutControlItem54.CustomizationFormText = "LayoutControlItem54"
        Me.LayoutControlItem54.Location = New System.Drawing.Point(320, 136)
        Me.LayoutControlItem54.Name = "LayoutControlItem54"
        Me.LayoutControlItem54.Size = New System.Drawing.Size(187, 26)
        Me.LayoutControlItem54.Text = "LayoutControlItem54"
        Me.LayoutControlItem54.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem54.TextToControlDistance = 0
        Me.LayoutControlItem54.TextVisible = False
        '
        'layGrpParentAsset
        '
        Me.layGrpParentAsset.CustomizationFormText = "Parent Asset"
        Me.layGrpParentAsset.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem64, Me.LayoutControlItem63, Me.LayoutControlItem65})
        Me.layGrpParentAsset.Location = New System.Drawing.Point(531, 0)
        Me.layGrpParentAsset.Name = "layGrpParentAsset"
        Me.layGrpParentAsset.Size = New System.Drawing.Size(438, 93)
        Me.layGrpParentAsset.Text = "Parent Asset"
        '
        'LayoutControlItem64
        '
        Me.LayoutControlItem64.Control = Me.txtParentAsset
        Me.LayoutControlItem64.CustomizationFormText = "Description"
        Me.LayoutControlItem64.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem64.Name = "LayoutControlItem64"
        Me.LayoutControlItem64.Size = New System.Drawing.Size(414, 24)
        Me.LayoutControlItem64.Text = "Description"
        Me.LayoutControlItem64.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem63
        '
        Me.LayoutControlItem63.Control = Me.btnSelParentAsset
        Me.LayoutControlItem63.CustomizationFormText = "LayoutControlItem63"
        Me.LayoutControlItem63.Location = New System.Drawing.Point(0, 24)
        Me.LayoutControlItem63.Name = "LayoutControlItem63"
        Me.LayoutControlItem63.Size = New System.Drawing.Size(205, 26)
        Me.LayoutControlItem63.Text = "LayoutControlItem63"
        Me.LayoutControlItem63.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem63.TextToControlDistance = 0
        Me.LayoutControlItem63.TextVisible = False
        '
        'LayoutControlItem65
        '
        Me.LayoutControlItem65.Control = Me.btnOpenParentAsset
        Me.LayoutControlItem65.CustomizationFormText = "LayoutControlItem65"
        Me.LayoutControlItem65.Location = New System.Drawing.Point(205, 24)
        Me.LayoutControlItem65.Name = "LayoutControlItem65"
        Me.LayoutControlItem65.Size = New System.Drawing.Size(209, 26)
        Me.LayoutControlItem65.Text = "LayoutControlItem65"
        Me.LayoutControlItem65.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem65.TextToControlDistance = 0
        Me.LayoutControlItem65.TextVisible = False
        '
        'LayoutControlItem66
        '
        Me.LayoutControlItem66.Control = Me.ckIsSubAssembly
        Me.LayoutControlItem66.CustomizationFormText = "LayoutControlItem66"
        Me.LayoutControlItem66.Location = New System.Drawing.Point(531, 93)
        Me.LayoutControlItem66.Name = "LayoutControlItem66"
        Me.LayoutControlItem66.Size = New System.Drawing.Size(438, 112)
        Me.LayoutControlItem66.Text = "LayoutControlItem66"
        Me.LayoutControlItem66.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem66.TextToControlDistance = 0
        Me.LayoutControlItem66.TextVisible = False
        '
        'layTabAttachments
        '
        Me.layTabAttachments.CustomizationFormText = "Attached Documents"
        Me.layTabAttachments.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupAttachments})
        Me.layTabAttachments.Location = New System.Drawing.Point(0, 0)
        Me.layTabAttachments.Name = "layTabAttachments"
        Me.layTabAttachments.Size = New System.Drawing.Size(969, 205)
        Me.layTabAttachments.Text = "Attached Documents"
        '
        'groupAttachments
        '
        Me.groupAttachments.CustomizationFormText = "Attachments"
        Me.groupAttachments.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblAttachments, Me.LayoutControlItem27, Me.LayoutControlItem29, Me.LayoutControlItem33, Me.EmptySpaceItem4, Me.EmptySpaceItem40})
        Me.groupAttachments.Location = New System.Drawing.Point(0, 0)
        Me.groupAttachments.Name = "groupAttachments"
        Me.groupAttachments.Size = New System.Drawing.Size(969, 205)
        Me.groupAttachments.Text = "Attachments"
        '
        'lblAttachments
        '
        Me.lblAttachments.Control = Me.gridAttachments
        Me.lblAttachments.CustomizationFormText = "lblAttachments"
        Me.lblAttachments.Location = New System.Drawing.Point(129, 0)
        Me.lblAttachments.Name = "lblAttachments"
        Me.lblAttachments.Size = New System.Drawing.Size(411, 162)
        Me.lblAttachments.Text = "lblAttachments"
        Me.lblAttachments.TextSize = New System.Drawing.Size(0, 0)
        Me.lblAttachments.TextToControlDistance = 0
        Me.lblAttachments.TextVisible = False
        '
        'LayoutControlItem27
        '
        Me.LayoutControlItem27.Control = Me.dataAttachments
        Me.LayoutControlItem27.CustomizationFormText = "LayoutControlItem27"
        Me.LayoutControlItem27.Location = New System.Drawing.Point(540, 0)
        Me.LayoutControlItem27.Name = "LayoutControlItem27"
        Me.LayoutControlItem27.Size = New System.Drawing.Size(209, 23)
        Me.LayoutControlItem27.Text = "LayoutControlItem27"
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem27.TextToControlDistance = 0
        Me.LayoutControlItem27.TextVisible = False
        '
        'LayoutControlItem29
        '
        Me.LayoutControlItem29.Control = Me.btnEditAttachment
        Me.LayoutControlItem29.CustomizationFormText = "LayoutControlItem29"
        Me.LayoutControlItem29.Location = New System.Drawing.Point(540, 23)
        Me.LayoutControlItem29.Name = "LayoutControlItem29"
        Me.LayoutControlItem29.Size = New System.Drawing.Size(209, 26)
        Me.LayoutControlItem29.Text = "LayoutControlItem29"
        Me.LayoutControlItem29.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem29.TextToControlDistance = 0
        Me.LayoutControlItem29.TextVisible = False
        '
        'LayoutControlItem33
        '
        Me.LayoutControlItem33.Control = Me.btnOpenAttachment
        Me.LayoutControlItem33.CustomizationFormText = "LayoutControlItem33"
        Me.LayoutControlItem33.Location = New System.Drawing.Point(540, 49)
        Me.LayoutControlItem33.Name = "LayoutControlItem33"
        Me.LayoutControlItem33.Size = New System.Drawing.Size(209, 113)
        Me.LayoutControlItem33.Text = "LayoutControlItem33"
        Me.LayoutControlItem33.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem33.TextToControlDistance = 0
        Me.LayoutControlItem33.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(129, 162)
        Me.EmptySpaceItem4.Text = "EmptySpaceItem4"
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem40
        '
        Me.EmptySpaceItem40.AllowHotTrack = False
        Me.EmptySpaceItem40.CustomizationFormText = "EmptySpaceItem40"
        Me.EmptySpaceItem40.Location = New System.Drawing.Point(749, 0)
        Me.EmptySpaceItem40.Name = "EmptySpaceItem40"
        Me.EmptySpaceItem40.Size = New System.Drawing.Size(196, 162)
        Me.EmptySpaceItem40.Text = "EmptySpaceItem40"
        Me.EmptySpaceItem40.TextSize = New System.Drawing.Size(0, 0)
    End Sub

End Class
