Imports DevExpress.Utils.Menu
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls

Partial Class frmMainHR
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentDetailsLayoutAndLookupGrid()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainHR))
        Dim SerializableAppearanceObject3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        '
        'txtState
        '
        Me.txtState.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtState.Properties.MaxLength = 3
        Me.txtState.Size = New System.Drawing.Size(247, 20)
        Me.txtState.StyleController = Me.LayoutControl1
        ToolTipTitleItem3.Text = "State/Region"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Address state or region"
        SerializableAppearanceObject3.Items.Add(ToolTipTitleItem3)
        SerializableAppearanceObject3.Items.Add(ToolTipItem3)
        Me.txtState.SuperTip = SerializableAppearanceObject3
        Me.txtState.TabIndex = 19
        '
        'tsbDetails
        '
        Me.tsbDetails.CustomizationFormText = "tsbDetails"
        Me.tsbDetails.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.tsbDetails.GroupBordersVisible = False
        Me.tsbDetails.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupGeneral, Me.groupPicture, Me.groupPhones, Me.groupAddressInfo, Me.groupMemo})
        Me.tsbDetails.Location = New System.Drawing.Point(0, 0)
        Me.tsbDetails.Name = "tsbDetails"
        Me.tsbDetails.Size = New System.Drawing.Size(1015, 507)
        Me.tsbDetails.Text = "tsbDetails"
        Me.tsbDetails.TextVisible = False
        '
        'groupGeneral
        '
        Me.groupGeneral.CustomizationFormText = "General Information"
        Me.groupGeneral.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblReference, Me.lblName, Me.LayoutControlItem28, Me.LayoutControlItem29, Me.lblJobTitle, Me.LayoutControlItem27, Me.lblCrew, Me.LayoutControlItem26, Me.lblDepartment, Me.LayoutControlItem31, Me.lblEmail, Me.lblReportsTo, Me.LayoutControlItem25, Me.EmptySpaceItem4, Me.EmptySpaceItem6})
        Me.groupGeneral.Location = New System.Drawing.Point(0, 0)
        Me.groupGeneral.Name = "groupGeneral"
        Me.groupGeneral.Size = New System.Drawing.Size(599, 171)
        Me.groupGeneral.Text = "General Information"
        '
        'lblReference
        '
        Me.lblReference.Control = Me.txtReference
        Me.lblReference.CustomizationFormText = "Reference"
        Me.lblReference.Location = New System.Drawing.Point(0, 0)
        Me.lblReference.Name = "lblReference"
        Me.lblReference.Size = New System.Drawing.Size(263, 26)
        Me.lblReference.Text = "Reference"
        Me.lblReference.TextSize = New System.Drawing.Size(63, 13)
        '
        'lblName
        '
        Me.lblName.Control = Me.txtName
        Me.lblName.CustomizationFormText = "Full Name"
        Me.lblName.Location = New System.Drawing.Point(0, 26)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(264, 26)
        Me.lblName.Text = "Full Name"
        Me.lblName.TextSize = New System.Drawing.Size(63, 13)
        '
        'LayoutControlItem28
        '
        Me.LayoutControlItem28.Control = Me.btnAutoReference
        Me.LayoutControlItem28.CustomizationFormText = "LayoutControlItem28"
        Me.LayoutControlItem28.Location = New System.Drawing.Point(429, 0)
        Me.LayoutControlItem28.Name = "LayoutControlItem28"
        Me.LayoutControlItem28.Size = New System.Drawing.Size(146, 26)
        Me.LayoutControlItem28.Text = "LayoutControlItem28"
        Me.LayoutControlItem28.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem28.TextToControlDistance = 0
        Me.LayoutControlItem28.TextVisible = False
        '
        'LayoutControlItem29
        '
        Me.LayoutControlItem29.Control = Me.btnCheckReference
        Me.LayoutControlItem29.CustomizationFormText = "LayoutControlItem29"
        Me.LayoutControlItem29.Location = New System.Drawing.Point(263, 0)
        Me.LayoutControlItem29.Name = "LayoutControlItem29"
        Me.LayoutControlItem29.Size = New System.Drawing.Size(166, 26)
        Me.LayoutControlItem29.Text = "LayoutControlItem29"
        Me.LayoutControlItem29.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem29.TextToControlDistance = 0
        Me.LayoutControlItem29.TextVisible = False
        '
        'lblJobTitle
        '
        Me.lblJobTitle.Control = Me.cboJobTitle
        Me.lblJobTitle.CustomizationFormText = "Job Title"
        Me.lblJobTitle.Location = New System.Drawing.Point(264, 26)
        Me.lblJobTitle.Name = "lblJobTitle"
        Me.lblJobTitle.Size = New System.Drawing.Size(246, 26)
        Me.lblJobTitle.Text = "Job Title"
        Me.lblJobTitle.TextSize = New System.Drawing.Size(63, 13)
        '
        'LayoutControlItem27
        '
        Me.LayoutControlItem27.Control = Me.btnJobTitle
        Me.LayoutControlItem27.CustomizationFormText = "LayoutControlItem27"
        Me.LayoutControlItem27.Location = New System.Drawing.Point(510, 26)
        Me.LayoutControlItem27.Name = "LayoutControlItem27"
        Me.LayoutControlItem27.Size = New System.Drawing.Size(65, 26)
        Me.LayoutControlItem27.Text = "LayoutControlItem27"
        Me.LayoutControlItem27.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem27.TextToControlDistance = 0
        Me.LayoutControlItem27.TextVisible = False
        '
        'lblCrew
        '
        Me.lblCrew.Control = Me.cboCrew
        Me.lblCrew.CustomizationFormText = "Shift/Crew"
        Me.lblCrew.Location = New System.Drawing.Point(0, 52)
        Me.lblCrew.Name = "lblCrew"
        Me.lblCrew.Size = New System.Drawing.Size(195, 26)
        Me.lblCrew.Text = "Shift/Crew"
        Me.lblCrew.TextSize = New System.Drawing.Size(63, 13)
        '
        'LayoutControlItem26
        '
        Me.LayoutControlItem26.Control = Me.btnCrew
        Me.LayoutControlItem26.CustomizationFormText = "LayoutControlItem26"
        Me.LayoutControlItem26.Location = New System.Drawing.Point(195, 52)
        Me.LayoutControlItem26.Name = "LayoutControlItem26"
        Me.LayoutControlItem26.Size = New System.Drawing.Size(68, 26)
        Me.LayoutControlItem26.Text = "LayoutControlItem26"
        Me.LayoutControlItem26.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem26.TextToControlDistance = 0
        Me.LayoutControlItem26.TextVisible = False
        '
        'lblDepartment
        '
        Me.lblDepartment.Control = Me.cboDepartment
        Me.lblDepartment.CustomizationFormText = "Department"
        Me.lblDepartment.Location = New System.Drawing.Point(263, 52)
        Me.lblDepartment.Name = "lblDepartment"
        Me.lblDepartment.Size = New System.Drawing.Size(246, 26)
        Me.lblDepartment.Text = "Department"
        Me.lblDepartment.TextSize = New System.Drawing.Size(63, 13)
        '
        'LayoutControlItem31
        '
        Me.LayoutControlItem31.Control = Me.btnDepartment
        Me.LayoutControlItem31.CustomizationFormText = "LayoutControlItem31"
        Me.LayoutControlItem31.Location = New System.Drawing.Point(509, 52)
        Me.LayoutControlItem31.Name = "LayoutControlItem31"
        Me.LayoutControlItem31.Size = New System.Drawing.Size(66, 26)
        Me.LayoutControlItem31.Text = "LayoutControlItem31"
        Me.LayoutControlItem31.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem31.TextToControlDistance = 0
        Me.LayoutControlItem31.TextVisible = False
        '
        'lblEmail
        '
        Me.lblEmail.Control = Me.txtEMail
        Me.lblEmail.CustomizationFormText = "E-Mail"
        Me.lblEmail.Location = New System.Drawing.Point(0, 104)
        Me.lblEmail.Name = "lblEmail"
        Me.lblEmail.Size = New System.Drawing.Size(319, 24)
        Me.lblEmail.Text = "E-Mail"
        Me.lblEmail.TextSize = New System.Drawing.Size(63, 13)
        '
        'lblReportsTo
        '
        Me.lblReportsTo.Control = Me.txtReportsTo
        Me.lblReportsTo.CustomizationFormText = "Reports To"
        Me.lblReportsTo.Location = New System.Drawing.Point(0, 78)
        Me.lblReportsTo.Name = "lblReportsTo"
        Me.lblReportsTo.Size = New System.Drawing.Size(262, 26)
        Me.lblReportsTo.Text = "Reports To"
        Me.lblReportsTo.TextSize = New System.Drawing.Size(63, 13)
        '
        'LayoutControlItem25
        '
        Me.LayoutControlItem25.Control = Me.btnReportsTo
        Me.LayoutControlItem25.CustomizationFormText = "LayoutControlItem25"
        Me.LayoutControlItem25.Location = New System.Drawing.Point(262, 78)
        Me.LayoutControlItem25.Name = "LayoutControlItem25"
        Me.LayoutControlItem25.Size = New System.Drawing.Size(57, 26)
        Me.LayoutControlItem25.Text = "LayoutControlItem25"
        Me.LayoutControlItem25.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem25.TextToControlDistance = 0
        Me.LayoutControlItem25.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(319, 78)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(256, 26)
        Me.EmptySpaceItem4.Text = "EmptySpaceItem4"
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.CustomizationFormText = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(319, 104)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(256, 24)
        Me.EmptySpaceItem6.Text = "EmptySpaceItem6"
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'groupPicture
        '
        Me.groupPicture.CustomizationFormText = "Employee Picture"
        Me.groupPicture.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblPicture, Me.EmptySpaceItem1, Me.EmptySpaceItem2})
        Me.groupPicture.Location = New System.Drawing.Point(599, 0)
        Me.groupPicture.Name = "groupPicture"
        Me.groupPicture.Size = New System.Drawing.Size(396, 262)
        Me.groupPicture.Text = " Picture"
        '
        'lblPicture
        '
        Me.lblPicture.Control = Me.picEmployee
        Me.lblPicture.CustomizationFormText = "lblPicture"
        Me.lblPicture.Location = New System.Drawing.Point(78, 0)
        Me.lblPicture.Name = "lblPicture"
        Me.lblPicture.Size = New System.Drawing.Size(228, 219)
        Me.lblPicture.Text = "lblPicture"
        Me.lblPicture.TextSize = New System.Drawing.Size(0, 0)
        Me.lblPicture.TextToControlDistance = 0
        Me.lblPicture.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(0, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(78, 219)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(306, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(66, 219)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'groupPhones
        '
        Me.groupPhones.CustomizationFormText = "Telephone Numbers"
        Me.groupPhones.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblOfficePhone, Me.lblExtension, Me.lblMobilePhone, Me.lblHomePhone})
        Me.groupPhones.Location = New System.Drawing.Point(0, 171)
        Me.groupPhones.Name = "groupPhones"
        Me.groupPhones.Size = New System.Drawing.Size(599, 91)
        Me.groupPhones.Text = "Telephone Numbers"
        '
        'lblOfficePhone
        '
        Me.lblOfficePhone.Control = Me.txtOfficePhone
        Me.lblOfficePhone.CustomizationFormText = "Office Phone"
        Me.lblOfficePhone.Location = New System.Drawing.Point(0, 0)
        Me.lblOfficePhone.Name = "lblOfficePhone"
        Me.lblOfficePhone.Size = New System.Drawing.Size(249, 24)
        Me.lblOfficePhone.Text = "Office Phone"
        Me.lblOfficePhone.TextSize = New System.Drawing.Size(63, 13)
        '
        'lblExtension
        '
        Me.lblExtension.Control = Me.txtExtension
        Me.lblExtension.CustomizationFormText = "Extension"
        Me.lblExtension.Location = New System.Drawing.Point(249, 0)
        Me.lblExtension.Name = "lblExtension"
        Me.lblExtension.Size = New System.Drawing.Size(326, 24)
        Me.lblExtension.Text = "Extension"
        Me.lblExtension.TextSize = New System.Drawing.Size(63, 13)
        '
        'lblMobilePhone
        '
        Me.lblMobilePhone.Control = Me.txtMobilePhone
        Me.lblMobilePhone.CustomizationFormText = "Mobile Phone"
        Me.lblMobilePhone.Location = New System.Drawing.Point(0, 24)
        Me.lblMobilePhone.Name = "lblMobilePhone"
        Me.lblMobilePhone.Size = New System.Drawing.Size(249, 24)
        Me.lblMobilePhone.Text = "Mobile Phone"
        Me.lblMobilePhone.TextSize = New System.Drawing.Size(63, 13)
        '
        'lblHomePhone
        '
        Me.lblHomePhone.Control = Me.txtHomePhone
        Me.lblHomePhone.CustomizationFormText = "Home Phone"
        Me.lblHomePhone.Location = New System.Drawing.Point(249, 24)
        Me.lblHomePhone.Name = "lblHomePhone"
        Me.lblHomePhone.Size = New System.Drawing.Size(326, 24)
        Me.lblHomePhone.Text = "Home Phone"
        Me.lblHomePhone.TextSize = New System.Drawing.Size(63, 13)
        '
        'groupAddressInfo
        '
        Me.groupAddressInfo.CustomizationFormText = "LayoutControlGroup2"
        Me.groupAddressInfo.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblAddress1, Me.lblAddress2, Me.lblState, Me.lblPostal, Me.EmptySpaceItem3, Me.lblCountry, Me.lblCity, Me.EmptySpaceItem5})
        Me.groupAddressInfo.Location = New System.Drawing.Point(0, 262)
        Me.groupAddressInfo.Name = "groupAddressInfo"
        Me.groupAddressInfo.Size = New System.Drawing.Size(599, 225)
        Me.groupAddressInfo.Text = "Address Information"
        '
        'lblAddress1
        '
        Me.lblAddress1.Control = Me.txtAddress1
        Me.lblAddress1.CustomizationFormText = "Address"
        Me.lblAddress1.Location = New System.Drawing.Point(0, 0)
        Me.lblAddress1.Name = "lblAddress1"
        Me.lblAddress1.Size = New System.Drawing.Size(315, 24)
        Me.lblAddress1.Text = "Address"
        Me.lblAddress1.TextSize = New System.Drawing.Size(63, 13)
        '
        'lblAddress2
        '
        Me.lblAddress2.Control = Me.txtAddress2
        Me.lblAddress2.CustomizationFormText = "Address"
        Me.lblAddress2.Location = New System.Drawing.Point(0, 24)
        Me.lblAddress2.Name = "lblAddress2"
        Me.lblAddress2.Size = New System.Drawing.Size(315, 24)
        Me.lblAddress2.Text = "Address"
        Me.lblAddress2.TextSize = New System.Drawing.Size(63, 13)
        '
        'lblState
        '
        Me.lblState.Control = Me.txtState
        Me.lblState.CustomizationFormText = "State/Region"
        Me.lblState.Location = New System.Drawing.Point(0, 48)
        Me.lblState.Name = "lblState"
        Me.lblState.Size = New System.Drawing.Size(317, 24)
        Me.lblState.Text = "State/Region"
        Me.lblState.TextSize = New System.Drawing.Size(63, 13)
        '
        'lblPostal
        '
        Me.lblPostal.Control = Me.txtPostal
        Me.lblPostal.CustomizationFormText = "Postal Code"
        Me.lblPostal.Location = New System.Drawing.Point(317, 48)
        Me.lblPostal.Name = "lblPostal"
        Me.lblPostal.Size = New System.Drawing.Size(258, 24)
        Me.lblPostal.Text = "Postal Code"
        Me.lblPostal.TextSize = New System.Drawing.Size(63, 13)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(317, 72)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(258, 110)
        Me.EmptySpaceItem3.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'lblCountry
        '
        Me.lblCountry.Control = Me.txtCountry
        Me.lblCountry.CustomizationFormText = "Country"
        Me.lblCountry.Location = New System.Drawing.Point(0, 72)
        Me.lblCountry.Name = "lblCountry"
        Me.lblCountry.Size = New System.Drawing.Size(317, 110)
        Me.lblCountry.Text = "Country"
        Me.lblCountry.TextSize = New System.Drawing.Size(63, 13)
        '
        'lblCity
        '
        Me.lblCity.Control = Me.txtCity
        Me.lblCity.CustomizationFormText = "City"
        Me.lblCity.Location = New System.Drawing.Point(315, 24)
        Me.lblCity.Name = "lblCity"
        Me.lblCity.Size = New System.Drawing.Size(260, 24)
        Me.lblCity.Text = "City"
        Me.lblCity.TextSize = New System.Drawing.Size(63, 13)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.CustomizationFormText = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(315, 0)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(260, 24)
        Me.EmptySpaceItem5.Text = "EmptySpaceItem5"
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'groupMemo
        '
        Me.groupMemo.CustomizationFormText = "Memo"
        Me.groupMemo.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblMemo})
        Me.groupMemo.Location = New System.Drawing.Point(599, 262)
        Me.groupMemo.Name = "groupMemo"
        Me.groupMemo.Size = New System.Drawing.Size(396, 225)
        Me.groupMemo.Text = "Memo"
        '
        'lblMemo
        '
        Me.lblMemo.Control = Me.txtMemo
        Me.lblMemo.CustomizationFormText = "lblMemo"
        Me.lblMemo.Location = New System.Drawing.Point(0, 0)
        Me.lblMemo.Name = "lblMemo"
        Me.lblMemo.Size = New System.Drawing.Size(372, 182)
        Me.lblMemo.Text = "lblMemo"
        Me.lblMemo.TextSize = New System.Drawing.Size(0, 0)
        Me.lblMemo.TextToControlDistance = 0
        Me.lblMemo.TextVisible = False
        '
        'tabDetails
        '
        Me.tabDetails.Controls.Add(Me.LayoutControl1)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Size = New System.Drawing.Size(1015, 507)
        Me.tabDetails.Text = "Details"
        '
        'TabControl1
        '
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl1.Location = New System.Drawing.Point(233, 145)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabLookup
        Me.TabControl1.Size = New System.Drawing.Size(1021, 535)
        Me.TabControl1.TabIndex = 5
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabLookup, Me.tabDetails, Me.tabHR, Me.tabBenifits})
        '
        'tabLookup
        '
        Me.tabLookup.Controls.Add(Me.SplitContainerControl1)
        Me.tabLookup.Name = "tabLookup"
        Me.tabLookup.Size = New System.Drawing.Size(1015, 507)
        Me.tabLookup.Text = "Lookup"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.ckShowGrouping)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.ckFilterRow)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1015, 507)
        Me.SplitContainerControl1.SplitterPosition = 27
        Me.SplitContainerControl1.TabIndex = 0
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'ckShowGrouping
        '
        Me.ckShowGrouping.Location = New System.Drawing.Point(190, 3)
        Me.ckShowGrouping.MenuManager = Me.RibbonControl1
        Me.ckShowGrouping.Name = "ckShowGrouping"
        Me.ckShowGrouping.Properties.Caption = "Show Grouping"
        Me.ckShowGrouping.Size = New System.Drawing.Size(107, 15)
        Me.ckShowGrouping.TabIndex = 5
        '
        'ckFilterRow
        '
        Me.ckFilterRow.Location = New System.Drawing.Point(27, 3)
        Me.ckFilterRow.MenuManager = Me.RibbonControl1
        Me.ckFilterRow.Name = "ckFilterRow"
        Me.ckFilterRow.Properties.Caption = "Show Filter Row"
        Me.ckFilterRow.Size = New System.Drawing.Size(112, 15)
        Me.ckFilterRow.TabIndex = 4
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.bsEmployees
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView4
        Me.GridControl1.MenuManager = Me.RibbonControl1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(1015, 474)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView4})
        '
        'GridView4
        '
        Me.GridView4.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colEmployID, Me.colName, Me.colTitle, Me.colHomePhone, Me.colMobilePhone, Me.colCellPhone, Me.colAddress1, Me.colAddress2, Me.colCity, Me.colState, Me.colZipCode, Me.colEmgContact, Me.colEmgPhone, Me.colMType, Me.colNotes, Me.colPicture, Me.colReference, Me.colHireDate, Me.colStatus, Me.colEmgRelation, Me.colCrew, Me.colPayRate, Me.colDOB, Me.colSSNo, Me.colSex, Me.colMaritalStatus, Me.colUser1, Me.colUser2, Me.colUser3, Me.colUser4, Me.colUser5, Me.colUser6, Me.colUser7, Me.colUser8, Me.colJobTitle, Me.colCharges, Me.colEMail, Me.colInactive, Me.colResume, Me.colRehire, Me.colTermDate, Me.colReasonLeaving, Me.colSecurity, Me.colOfficePhone, Me.colOfficeExt, Me.colIsMechanic, Me.colCountry, Me.colReportsTo, Me.colMemo, Me.colDepartment, Me.colCitizenProof, Me.colExemptions, Me.colAddAmount, Me.colPayroll1, Me.colPayroll2, Me.colPayroll3, Me.colSecurityLevel, Me.colSecurityDate})
        Me.GridView4.GridControl = Me.GridControl1
        Me.GridView4.Name = "GridView4"
        Me.GridView4.OptionsView.ShowAutoFilterRow = True
        '
        'colEmployID
        '
        Me.colEmployID.FieldName = "EmployID"
        Me.colEmployID.Name = "colEmployID"
        Me.colEmployID.OptionsColumn.AllowEdit = False
        '
        'colName
        '
        Me.colName.FieldName = "Name"
        Me.colName.Name = "colName"
        Me.colName.OptionsColumn.AllowEdit = False
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 0
        '
        'colTitle
        '
        Me.colTitle.FieldName = "Title"
        Me.colTitle.Name = "colTitle"
        Me.colTitle.OptionsColumn.AllowEdit = False
        '
        'colHomePhone
        '
        Me.colHomePhone.FieldName = "HomePhone"
        Me.colHomePhone.Name = "colHomePhone"
        Me.colHomePhone.OptionsColumn.AllowEdit = False
        Me.colHomePhone.Visible = True
        Me.colHomePhone.VisibleIndex = 3
        '
        'colMobilePhone
        '
        Me.colMobilePhone.FieldName = "MobilePhone"
        Me.colMobilePhone.Name = "colMobilePhone"
        Me.colMobilePhone.OptionsColumn.AllowEdit = False
        Me.colMobilePhone.Visible = True
        Me.colMobilePhone.VisibleIndex = 5
        '
        'colCellPhone
        '
        Me.colCellPhone.FieldName = "CellPhone"
        Me.colCellPhone.Name = "colCellPhone"
        Me.colCellPhone.OptionsColumn.AllowEdit = False
        '
        'colAddress1
        '
        Me.colAddress1.FieldName = "Address1"
        Me.colAddress1.Name = "colAddress1"
        Me.colAddress1.OptionsColumn.AllowEdit = False
        '
        'colAddress2
        '
        Me.colAddress2.FieldName = "Address2"
        Me.colAddress2.Name = "colAddress2"
        Me.colAddress2.OptionsColumn.AllowEdit = False
        '
        'colCity
        '
        Me.colCity.FieldName = "City"
        Me.colCity.Name = "colCity"
        Me.colCity.OptionsColumn.AllowEdit = False
        '
        'colState
        '
        Me.colState.FieldName = "State"
        Me.colState.Name = "colState"
        Me.colState.OptionsColumn.AllowEdit = False
        '
        'colZipCode
        '
        Me.colZipCode.FieldName = "ZipCode"
        Me.colZipCode.Name = "colZipCode"
        Me.colZipCode.OptionsColumn.AllowEdit = False
        '
        'colEmgContact
        '
        Me.colEmgContact.FieldName = "EmgContact"
        Me.colEmgContact.Name = "colEmgContact"
        Me.colEmgContact.OptionsColumn.AllowEdit = False
        '
        'colEmgPhone
        '
        Me.colEmgPhone.FieldName = "EmgPhone"
        Me.colEmgPhone.Name = "colEmgPhone"
        Me.colEmgPhone.OptionsColumn.AllowEdit = False
        '
        'colMType
        '
        Me.colMType.FieldName = "MType"
        Me.colMType.Name = "colMType"
        Me.colMType.OptionsColumn.AllowEdit = False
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
        'colReference
        '
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.OptionsColumn.AllowEdit = False
        Me.colReference.Visible = True
        Me.colReference.VisibleIndex = 1
        '
        'colHireDate
        '
        Me.colHireDate.FieldName = "HireDate"
        Me.colHireDate.Name = "colHireDate"
        Me.colHireDate.OptionsColumn.AllowEdit = False
        '
        'colStatus
        '
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.OptionsColumn.AllowEdit = False
        '
        'colEmgRelation
        '
        Me.colEmgRelation.FieldName = "EmgRelation"
        Me.colEmgRelation.Name = "colEmgRelation"
        Me.colEmgRelation.OptionsColumn.AllowEdit = False
        '
        'colCrew
        '
        Me.colCrew.FieldName = "Crew"
        Me.colCrew.Name = "colCrew"
        Me.colCrew.OptionsColumn.AllowEdit = False
        '
        'colPayRate
        '
        Me.colPayRate.FieldName = "PayRate"
        Me.colPayRate.Name = "colPayRate"
        Me.colPayRate.OptionsColumn.AllowEdit = False
        '
        'colDOB
        '
        Me.colDOB.FieldName = "DOB"
        Me.colDOB.Name = "colDOB"
        Me.colDOB.OptionsColumn.AllowEdit = False
        '
        'colSSNo
        '
        Me.colSSNo.FieldName = "SSNo"
        Me.colSSNo.Name = "colSSNo"
        Me.colSSNo.OptionsColumn.AllowEdit = False
        '
        'colSex
        '
        Me.colSex.FieldName = "Sex"
        Me.colSex.Name = "colSex"
        Me.colSex.OptionsColumn.AllowEdit = False
        '
        'colMaritalStatus
        '
        Me.colMaritalStatus.FieldName = "MaritalStatus"
        Me.colMaritalStatus.Name = "colMaritalStatus"
        Me.colMaritalStatus.OptionsColumn.AllowEdit = False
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
        'colJobTitle
        '
        Me.colJobTitle.FieldName = "JobTitle"
        Me.colJobTitle.Name = "colJobTitle"
        Me.colJobTitle.OptionsColumn.AllowEdit = False
        Me.colJobTitle.Visible = True
        Me.colJobTitle.VisibleIndex = 2
        '
        'colCharges
        '
        Me.colCharges.FieldName = "Charges"
        Me.colCharges.Name = "colCharges"
        Me.colCharges.OptionsColumn.AllowEdit = False
        '
        'colEMail
        '
        Me.colEMail.FieldName = "EMail"
        Me.colEMail.Name = "colEMail"
        Me.colEMail.OptionsColumn.AllowEdit = False
        Me.colEMail.Visible = True
        Me.colEMail.VisibleIndex = 6
        '
        'colInactive
        '
        Me.colInactive.FieldName = "Inactive"
        Me.colInactive.Name = "colInactive"
        Me.colInactive.OptionsColumn.AllowEdit = False
        '
        'colResume
        '
        Me.colResume.FieldName = "Resume"
        Me.colResume.Name = "colResume"
        Me.colResume.OptionsColumn.AllowEdit = False
        '
        'colRehire
        '
        Me.colRehire.FieldName = "Rehire"
        Me.colRehire.Name = "colRehire"
        Me.colRehire.OptionsColumn.AllowEdit = False
        '
        'colTermDate
        '
        Me.colTermDate.FieldName = "TermDate"
        Me.colTermDate.Name = "colTermDate"
        Me.colTermDate.OptionsColumn.AllowEdit = False
        '
        'colReasonLeaving
        '
        Me.colReasonLeaving.FieldName = "ReasonLeaving"
        Me.colReasonLeaving.Name = "colReasonLeaving"
        Me.colReasonLeaving.OptionsColumn.AllowEdit = False
        '
        'colSecurity
        '
        Me.colSecurity.FieldName = "Security"
        Me.colSecurity.Name = "colSecurity"
        Me.colSecurity.OptionsColumn.AllowEdit = False
        '
        'colOfficePhone
        '
        Me.colOfficePhone.FieldName = "OfficePhone"
        Me.colOfficePhone.Name = "colOfficePhone"
        Me.colOfficePhone.OptionsColumn.AllowEdit = False
        Me.colOfficePhone.Visible = True
        Me.colOfficePhone.VisibleIndex = 4
        '
        'colOfficeExt
        '
        Me.colOfficeExt.FieldName = "OfficeExt"
        Me.colOfficeExt.Name = "colOfficeExt"
        Me.colOfficeExt.OptionsColumn.AllowEdit = False
        '
        'colIsMechanic
        '
        Me.colIsMechanic.FieldName = "IsMechanic"
        Me.colIsMechanic.Name = "colIsMechanic"
        Me.colIsMechanic.OptionsColumn.AllowEdit = False
        '
        'colCountry
        '
        Me.colCountry.FieldName = "Country"
        Me.colCountry.Name = "colCountry"
        Me.colCountry.OptionsColumn.AllowEdit = False
        '
        'colReportsTo
        '
        Me.colReportsTo.FieldName = "ReportsTo"
        Me.colReportsTo.Name = "colReportsTo"
        Me.colReportsTo.OptionsColumn.AllowEdit = False
        '
        'colMemo
        '
        Me.colMemo.FieldName = "recMemo"
        Me.colMemo.Name = "colMemo"
        Me.colMemo.OptionsColumn.AllowEdit = False
        '
        'colDepartment
        '
        Me.colDepartment.FieldName = "Department"
        Me.colDepartment.Name = "colDepartment"
        Me.colDepartment.OptionsColumn.AllowEdit = False
        '
        'colCitizenProof
        '
        Me.colCitizenProof.FieldName = "CitizenProof"
        Me.colCitizenProof.Name = "colCitizenProof"
        Me.colCitizenProof.OptionsColumn.AllowEdit = False
        '
        'colExemptions
        '
        Me.colExemptions.FieldName = "Exemptions"
        Me.colExemptions.Name = "colExemptions"
        Me.colExemptions.OptionsColumn.AllowEdit = False
        '
        'colAddAmount
        '
        Me.colAddAmount.FieldName = "AddAmount"
        Me.colAddAmount.Name = "colAddAmount"
        Me.colAddAmount.OptionsColumn.AllowEdit = False
        '
        'colPayroll1
        '
        Me.colPayroll1.FieldName = "Payroll1"
        Me.colPayroll1.Name = "colPayroll1"
        Me.colPayroll1.OptionsColumn.AllowEdit = False
        '
        'colPayroll2
        '
        Me.colPayroll2.FieldName = "Payroll2"
        Me.colPayroll2.Name = "colPayroll2"
        Me.colPayroll2.OptionsColumn.AllowEdit = False
        '
        'colPayroll3
        '
        Me.colPayroll3.FieldName = "Payroll3"
        Me.colPayroll3.Name = "colPayroll3"
        Me.colPayroll3.OptionsColumn.AllowEdit = False
        '
        'colSecurityLevel
        '
        Me.colSecurityLevel.FieldName = "SecurityLevel"
        Me.colSecurityLevel.Name = "colSecurityLevel"
        Me.colSecurityLevel.OptionsColumn.AllowEdit = False
        '
        'colSecurityDate
        '
        Me.colSecurityDate.FieldName = "SecurityDate"
        Me.colSecurityDate.Name = "colSecurityDate"
        Me.colSecurityDate.OptionsColumn.AllowEdit = False
        '
        'tabHR
        '
        Me.tabHR.Controls.Add(Me.tabProfile)
        Me.tabHR.Name = "tabHR"
        Me.tabHR.Size = New System.Drawing.Size(1015, 507)
        Me.tabHR.Text = "Confidential Profile"
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Office 2010 Blue"
        '
        'taTraining
        '
        Me.taTraining.ClearBeforeFill = True
        '
        'frmMainHR
        '
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.[False]
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1254, 712)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.paneShortcuts)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMainHR"
        Me.Ribbon = Me.RibbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Human Resources"
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.paneShortcuts.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.NavBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblEmgPhone, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmgPhone.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabProfile, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabProfile.ResumeLayout(False)
        CType(Me.bsSpecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridSpecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTraining, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsHRActivities, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridActivities, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridTraining, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckIsMechanic.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckCitizenship.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateGranted.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateGranted.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckRehire.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReasonLeaving.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckResume.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateTermination.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
    End Sub

End Class
