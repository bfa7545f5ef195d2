Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Data.SqlClient

Partial Public Class frmMainTools
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

#Region "Layout Code"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentDetailsLayout()
        '
        'cboLocation
        '
        Me.cboLocation.Size = New System.Drawing.Size(348, 20)
        Me.cboLocation.StyleController = Me.LayoutControl1
        Me.cboLocation.TabIndex = 6
        '
        'cboStorageLocation
        '
        Me.cboStorageLocation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTools, "Storage", True))
        Me.cboStorageLocation.Location = New System.Drawing.Point(115, 145)
        Me.cboStorageLocation.MenuManager = Me.RibbonControl1
        Me.cboStorageLocation.Name = "cboStorageLocation"
        Me.cboStorageLocation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStorageLocation.Size = New System.Drawing.Size(348, 20)
        Me.cboStorageLocation.StyleController = Me.LayoutControl1
        Me.cboStorageLocation.TabIndex = 7
        '
        'cboBuilding
        '
        Me.cboBuilding.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTools, "Building", True))
        Me.cboBuilding.Location = New System.Drawing.Point(115, 171)
        Me.cboBuilding.MenuManager = Me.RibbonControl1
        Me.cboBuilding.Name = "cboBuilding"
        Me.cboBuilding.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboBuilding.Size = New System.Drawing.Size(348, 20)
        Me.cboBuilding.StyleController = Me.LayoutControl1
        Me.cboBuilding.TabIndex = 8
        '
        'cboManufacturer
        '
        Me.cboManufacturer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTools, "Manufacturer", True))
        Me.cboManufacturer.Location = New System.Drawing.Point(115, 221)
        Me.cboManufacturer.MenuManager = Me.RibbonControl1
        Me.cboManufacturer.Name = "cboManufacturer"
        Me.cboManufacturer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboManufacturer.Size = New System.Drawing.Size(349, 20)
        Me.cboManufacturer.StyleController = Me.LayoutControl1
        Me.cboManufacturer.TabIndex = 12
        '
        'cboModelNo
        '
        Me.cboModelNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTools, "Model", True))
        Me.cboModelNo.Location = New System.Drawing.Point(115, 247)
        Me.cboModelNo.MenuManager = Me.RibbonControl1
        Me.cboModelNo.Name = "cboModelNo"
        Me.cboModelNo.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboModelNo.Size = New System.Drawing.Size(350, 20)
        Me.cboModelNo.StyleController = Me.LayoutControl1
        Me.cboModelNo.TabIndex = 13
        '
        'txtUser1
        '
        Me.txtUser1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field1", True))
        Me.txtUser1.Location = New System.Drawing.Point(345, 343)
        Me.txtUser1.MenuManager = Me.RibbonControl1
        Me.txtUser1.Name = "txtUser1"
        Me.txtUser1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser1.Size = New System.Drawing.Size(257, 20)
        Me.txtUser1.StyleController = Me.LayoutControl1
        Me.txtUser1.TabIndex = 24
        '
        'txtUser2
        '
        Me.txtUser2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field2", True))
        Me.txtUser2.Location = New System.Drawing.Point(345, 367)
        Me.txtUser2.MenuManager = Me.RibbonControl1
        Me.txtUser2.Name = "txtUser2"
        Me.txtUser2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser2.Size = New System.Drawing.Size(257, 20)
        Me.txtUser2.StyleController = Me.LayoutControl1
        Me.txtUser2.TabIndex = 25
        '
        'txtUser3
        '
        Me.txtUser3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field3", True))
        Me.txtUser3.Location = New System.Drawing.Point(345, 391)
        Me.txtUser3.MenuManager = Me.RibbonControl1
        Me.txtUser3.Name = "txtUser3"
        Me.txtUser3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser3.Size = New System.Drawing.Size(257, 20)
        Me.txtUser3.StyleController = Me.LayoutControl1
        Me.txtUser3.TabIndex = 26
        '
        'txtUser4
        '
        Me.txtUser4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field4", True))
        Me.txtUser4.Location = New System.Drawing.Point(345, 415)
        Me.txtUser4.MenuManager = Me.RibbonControl1
        Me.txtUser4.Name = "txtUser4"
        Me.txtUser4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser4.Size = New System.Drawing.Size(257, 20)
        Me.txtUser4.StyleController = Me.LayoutControl1
        Me.txtUser4.TabIndex = 27
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupGeneral, Me.groupToolPicture, Me.TabbedControlGroup1})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(1005, 470)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'groupGeneral
        '
        Me.groupGeneral.CustomizationFormText = "General Information"
        Me.groupGeneral.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblReference, Me.lblToolDescription, Me.lblLocation, Me.lblStorageLocation, Me.lblBuilding, Me.lblSerialNumber, Me.lblManufacturer, Me.lblPurchasePrice, Me.lblClassification, Me.lblNextInspection, Me.LayoutControlItem6, Me.LayoutControlItem7, Me.LayoutControlItem8, Me.LayoutControlItem9, Me.LayoutControlItem10, Me.txtModel, Me.LayoutControlItem11, Me.EmptySpaceItem3, Me.LayoutControlItem12, Me.LayoutControlItem13, Me.EmptySpaceItem4, Me.lblAssetNumber, Me.LayoutControlItem3})
        Me.groupGeneral.Location = New System.Drawing.Point(0, 0)
        Me.groupGeneral.Name = "groupGeneral"
        Me.groupGeneral.Size = New System.Drawing.Size(619, 297)
        Me.groupGeneral.Text = "General Information"
        '
        'lblReference
        '
        Me.lblReference.Control = Me.txtReference
        Me.lblReference.CustomizationFormText = "Reference"
        Me.lblReference.Location = New System.Drawing.Point(0, 0)
        Me.lblReference.Name = "lblReference"
        Me.lblReference.Size = New System.Drawing.Size(285, 26)
        Me.lblReference.Text = "Reference"
        Me.lblReference.TextSize = New System.Drawing.Size(88, 13)
        '
        'lblToolDescription
        '
        Me.lblToolDescription.Control = Me.txtDescription
        Me.lblToolDescription.CustomizationFormText = "Tool Description"
        Me.lblToolDescription.Location = New System.Drawing.Point(0, 26)
        Me.lblToolDescription.Name = "lblToolDescription"
        Me.lblToolDescription.Size = New System.Drawing.Size(444, 24)
        Me.lblToolDescription.Text = "Tool Description"
        Me.lblToolDescription.TextSize = New System.Drawing.Size(88, 13)
        '
        'lblLocation
        '
        Me.lblLocation.Control = Me.cboLocation
        Me.lblLocation.CustomizationFormText = "Location"
        Me.lblLocation.Location = New System.Drawing.Point(0, 50)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(443, 26)
        Me.lblLocation.Text = "Location"
        Me.lblLocation.TextSize = New System.Drawing.Size(88, 13)
        '
        'lblStorageLocation
        '
        Me.lblStorageLocation.Control = Me.cboStorageLocation
        Me.lblStorageLocation.CustomizationFormText = "Storage Location"
        Me.lblStorageLocation.Location = New System.Drawing.Point(0, 102)
        Me.lblStorageLocation.Name = "lblStorageLocation"
        Me.lblStorageLocation.Size = New System.Drawing.Size(443, 26)
        Me.lblStorageLocation.Text = "Storage Location"
        Me.lblStorageLocation.TextSize = New System.Drawing.Size(88, 13)
        '
        'lblBuilding
        '
        Me.lblBuilding.Control = Me.cboBuilding
        Me.lblBuilding.CustomizationFormText = "Building"
        Me.lblBuilding.Location = New System.Drawing.Point(0, 128)
        Me.lblBuilding.Name = "lblBuilding"
        Me.lblBuilding.Size = New System.Drawing.Size(443, 26)
        Me.lblBuilding.Text = "Building"
        Me.lblBuilding.TextSize = New System.Drawing.Size(88, 13)
        '
        'lblManufacturer
        '
        Me.lblManufacturer.Control = Me.cboManufacturer
        Me.lblManufacturer.CustomizationFormText = "Manufacturer"
        Me.lblManufacturer.Location = New System.Drawing.Point(0, 178)
        Me.lblManufacturer.Name = "lblManufacturer"
        Me.lblManufacturer.Size = New System.Drawing.Size(444, 26)
        Me.lblManufacturer.Text = "Manufacturer"
        Me.lblManufacturer.TextSize = New System.Drawing.Size(88, 13)
        '
        'lblPurchasePrice
        '
        Me.lblPurchasePrice.Control = Me.calcPurchasePrice
        Me.lblPurchasePrice.CustomizationFormText = "Purchase Price"
        Me.lblPurchasePrice.Location = New System.Drawing.Point(0, 230)
        Me.lblPurchasePrice.Name = "lblPurchasePrice"
        Me.lblPurchasePrice.Size = New System.Drawing.Size(227, 24)
        Me.lblPurchasePrice.Text = "Purchase Price"
        Me.lblPurchasePrice.TextSize = New System.Drawing.Size(88, 13)
        '
        'lblClassification
        '
        Me.lblClassification.Control = Me.cboClassification
        Me.lblClassification.CustomizationFormText = "Classification"
        Me.lblClassification.Location = New System.Drawing.Point(0, 76)
        Me.lblClassification.Name = "lblClassification"
        Me.lblClassification.Size = New System.Drawing.Size(443, 26)
        Me.lblClassification.Text = "Classification"
        Me.lblClassification.TextSize = New System.Drawing.Size(88, 13)
        '
        'lblNextInspection
        '
        Me.lblNextInspection.Control = Me.dateInspection
        Me.lblNextInspection.CustomizationFormText = "Next Inspection"
        Me.lblNextInspection.Location = New System.Drawing.Point(227, 230)
        Me.lblNextInspection.Name = "lblNextInspection"
        Me.lblNextInspection.Size = New System.Drawing.Size(218, 24)
        Me.lblNextInspection.Text = "Next Inspection"
        Me.lblNextInspection.TextSize = New System.Drawing.Size(88, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.btnLocation
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(443, 50)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(152, 26)
        Me.LayoutControlItem6.Text = "LayoutControlItem6"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextToControlDistance = 0
        Me.LayoutControlItem6.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.btnClassification
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(443, 76)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(152, 26)
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.btnStorage
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem8"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(443, 102)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(152, 26)
        Me.LayoutControlItem8.Text = "LayoutControlItem8"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextToControlDistance = 0
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.btnBuilding
        Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(443, 128)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(152, 26)
        Me.LayoutControlItem9.Text = "LayoutControlItem9"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextToControlDistance = 0
        Me.LayoutControlItem9.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.btnManufacturer
        Me.LayoutControlItem10.CustomizationFormText = "LayoutControlItem10"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(444, 178)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(151, 26)
        Me.LayoutControlItem10.Text = "LayoutControlItem10"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextToControlDistance = 0
        Me.LayoutControlItem10.TextVisible = False
        '
        'txtModel
        '
        Me.txtModel.Control = Me.cboModelNo
        Me.txtModel.CustomizationFormText = "Model"
        Me.txtModel.Location = New System.Drawing.Point(0, 204)
        Me.txtModel.Name = "txtModel"
        Me.txtModel.Size = New System.Drawing.Size(445, 26)
        Me.txtModel.Text = "Model"
        Me.txtModel.TextSize = New System.Drawing.Size(88, 13)
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.btnModel
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem11"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(445, 204)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(150, 26)
        Me.LayoutControlItem11.Text = "LayoutControlItem11"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextToControlDistance = 0
        Me.LayoutControlItem11.TextVisible = False
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(444, 26)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(151, 24)
        Me.EmptySpaceItem3.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.btnCheckReference
        Me.LayoutControlItem12.CustomizationFormText = "LayoutControlItem12"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(285, 0)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(155, 26)
        Me.LayoutControlItem12.Text = "LayoutControlItem12"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextToControlDistance = 0
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.btnAutoReference
        Me.LayoutControlItem13.CustomizationFormText = "LayoutControlItem13"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(440, 0)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(155, 26)
        Me.LayoutControlItem13.Text = "LayoutControlItem13"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextToControlDistance = 0
        Me.LayoutControlItem13.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(526, 230)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(69, 24)
        Me.EmptySpaceItem4.Text = "EmptySpaceItem4"
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'lblAssetNumber
        '
        Me.lblAssetNumber.Control = Me.txtAssetNumber
        Me.lblAssetNumber.CustomizationFormText = "Asset Number"
        Me.lblAssetNumber.Location = New System.Drawing.Point(292, 154)
        Me.lblAssetNumber.Name = "lblAssetNumber"
        Me.lblAssetNumber.Size = New System.Drawing.Size(303, 24)
        Me.lblAssetNumber.Text = "Asset Number"
        Me.lblAssetNumber.TextSize = New System.Drawing.Size(88, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.ckSelected
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(445, 230)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(81, 24)
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'groupToolPicture
        '
        Me.groupToolPicture.CustomizationFormText = "Tool Picture"
        Me.groupToolPicture.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblToolPicture})
        Me.groupToolPicture.Location = New System.Drawing.Point(619, 0)
        Me.groupToolPicture.Name = "groupToolPicture"
        Me.groupToolPicture.Size = New System.Drawing.Size(366, 297)
        Me.groupToolPicture.Text = "Tool Picture (Right-click for options)"
        '
        'lblToolPicture
        '
        Me.lblToolPicture.Control = Me.picTool
        Me.lblToolPicture.CustomizationFormText = "lblToolPicture"
        Me.lblToolPicture.Location = New System.Drawing.Point(0, 0)
        Me.lblToolPicture.Name = "lblToolPicture"
        Me.lblToolPicture.Size = New System.Drawing.Size(342, 254)
        Me.lblToolPicture.Text = "lblToolPicture"
        Me.lblToolPicture.TextSize = New System.Drawing.Size(0, 0)
        Me.lblToolPicture.TextToControlDistance = 0
        Me.lblToolPicture.TextVisible = False
        '
        'TabbedControlGroup1
        '
        Me.TabbedControlGroup1.CustomizationFormText = "TabbedControlGroup1"
        Me.TabbedControlGroup1.Location = New System.Drawing.Point(0, 297)
        Me.TabbedControlGroup1.Name = "TabbedControlGroup1"
        Me.TabbedControlGroup1.SelectedTabPage = Me.groupCheckout
        Me.TabbedControlGroup1.SelectedTabPageIndex = 0
        Me.TabbedControlGroup1.Size = New System.Drawing.Size(985, 153)
        Me.TabbedControlGroup1.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupCheckout, Me.LayoutControlGroup2, Me.LayoutControlGroup3})
        Me.TabbedControlGroup1.Text = "TabbedControlGroup1"
        '
        'groupCheckout
        '
        Me.groupCheckout.CustomizationFormText = "Checkout Information"
        Me.groupCheckout.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblCheckoutName, Me.lblCheckoutReference, Me.lblCheckedOut, Me.lblDueDate, Me.lblDateReturned, Me.LayoutControlItem1, Me.LayoutControlItem2, Me.EmptySpaceItem1, Me.EmptySpaceItem2, Me.EmptySpaceItem5})
        Me.groupCheckout.Location = New System.Drawing.Point(0, 0)
        Me.groupCheckout.Name = "groupCheckout"
        Me.groupCheckout.Size = New System.Drawing.Size(961, 107)
        Me.groupCheckout.Text = "Checkout Information"
        '
        'lblCheckoutName
        '
        Me.lblCheckoutName.Control = Me.txtCheckoutName
        Me.lblCheckoutName.CustomizationFormText = "Name"
        Me.lblCheckoutName.Location = New System.Drawing.Point(0, 0)
        Me.lblCheckoutName.Name = "lblCheckoutName"
        Me.lblCheckoutName.Size = New System.Drawing.Size(375, 24)
        Me.lblCheckoutName.Text = "Name"
        Me.lblCheckoutName.TextSize = New System.Drawing.Size(88, 13)
        '
        'lblCheckoutReference
        '
        Me.lblCheckoutReference.Control = Me.txtCheckoutReference
        Me.lblCheckoutReference.CustomizationFormText = "Reference"
        Me.lblCheckoutReference.Location = New System.Drawing.Point(0, 24)
        Me.lblCheckoutReference.Name = "lblCheckoutReference"
        Me.lblCheckoutReference.Size = New System.Drawing.Size(375, 24)
        Me.lblCheckoutReference.Text = "Reference"
        Me.lblCheckoutReference.TextSize = New System.Drawing.Size(88, 13)
        '
        'lblCheckedOut
        '
        Me.lblCheckedOut.Control = Me.txtDateCheckedOut
        Me.lblCheckedOut.CustomizationFormText = "Date Checked Out"
        Me.lblCheckedOut.Location = New System.Drawing.Point(0, 48)
        Me.lblCheckedOut.Name = "lblCheckedOut"
        Me.lblCheckedOut.Size = New System.Drawing.Size(250, 59)
        Me.lblCheckedOut.Text = "Date Checked Out"
        Me.lblCheckedOut.TextSize = New System.Drawing.Size(88, 13)
        '
        'lblDueDate
        '
        Me.lblDueDate.Control = Me.txtDueDate
        Me.lblDueDate.CustomizationFormText = "Date Due"
        Me.lblDueDate.Location = New System.Drawing.Point(441, 0)
        Me.lblDueDate.Name = "lblDueDate"
        Me.lblDueDate.Size = New System.Drawing.Size(259, 24)
        Me.lblDueDate.Text = "Date Due"
        Me.lblDueDate.TextSize = New System.Drawing.Size(88, 13)
        '
        'lblDateReturned
        '
        Me.lblDateReturned.Control = Me.txtDateReturned
        Me.lblDateReturned.CustomizationFormText = "Date Returned"
        Me.lblDateReturned.Location = New System.Drawing.Point(441, 24)
        Me.lblDateReturned.Name = "lblDateReturned"
        Me.lblDateReturned.Size = New System.Drawing.Size(259, 24)
        Me.lblDateReturned.Text = "Date Returned"
        Me.lblDateReturned.TextSize = New System.Drawing.Size(88, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.ckAvailable
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(441, 48)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(259, 59)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.btnCheckout
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(847, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(114, 107)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(375, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(66, 107)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(700, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(147, 107)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.CustomizationFormText = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(250, 48)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(125, 59)
        Me.EmptySpaceItem5.Text = "EmptySpaceItem5"
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "Special"
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblUser1, Me.lblUser2, Me.LayoutControlItem15, Me.LayoutControlItem16, Me.lblUser3, Me.lblUser4, Me.lblUser5, Me.lblUser6, Me.lblUser7, Me.lblUser8, Me.EmptySpaceItem6})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(961, 107)
        Me.LayoutControlGroup2.Text = "Special"
        '
        'lblUser1
        '
        Me.lblUser1.Control = Me.txtUser1
        Me.lblUser1.CustomizationFormText = "Drawing Number"
        Me.lblUser1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title1", True))
        Me.lblUser1.Location = New System.Drawing.Point(230, 0)
        Me.lblUser1.Name = "lblUser1"
        Me.lblUser1.Size = New System.Drawing.Size(352, 24)
        Me.lblUser1.Text = "User Field 1"
        Me.lblUser1.TextSize = New System.Drawing.Size(88, 13)
        '
        'lblUser2
        '
        Me.lblUser2.Control = Me.txtUser2
        Me.lblUser2.CustomizationFormText = "LayoutControlItem3"
        Me.lblUser2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title2", True))
        Me.lblUser2.Location = New System.Drawing.Point(230, 24)
        Me.lblUser2.Name = "lblUser2"
        Me.lblUser2.Size = New System.Drawing.Size(352, 24)
        Me.lblUser2.Text = "User Field 2"
        Me.lblUser2.TextSize = New System.Drawing.Size(88, 13)
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.gridSpecial
        Me.LayoutControlItem15.CustomizationFormText = "LayoutControlItem15"
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(230, 84)
        Me.LayoutControlItem15.Text = "LayoutControlItem15"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextToControlDistance = 0
        Me.LayoutControlItem15.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.dataSpecial
        Me.LayoutControlItem16.CustomizationFormText = "LayoutControlItem16"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(0, 84)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(230, 23)
        Me.LayoutControlItem16.Text = "LayoutControlItem16"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextToControlDistance = 0
        Me.LayoutControlItem16.TextVisible = False
        '
        'lblUser3
        '
        Me.lblUser3.Control = Me.txtUser3
        Me.lblUser3.CustomizationFormText = "LayoutControlItem4"
        Me.lblUser3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title3", True))
        Me.lblUser3.Location = New System.Drawing.Point(230, 48)
        Me.lblUser3.Name = "lblUser3"
        Me.lblUser3.Size = New System.Drawing.Size(352, 24)
        Me.lblUser3.Text = "User Field 3"
        Me.lblUser3.TextSize = New System.Drawing.Size(88, 13)
        '
        'lblUser4
        '
        Me.lblUser4.Control = Me.txtUser4
        Me.lblUser4.CustomizationFormText = "LayoutControlItem5"
        Me.lblUser4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title4", True))
        Me.lblUser4.Location = New System.Drawing.Point(230, 72)
        Me.lblUser4.Name = "lblUser4"
        Me.lblUser4.Size = New System.Drawing.Size(352, 35)
        Me.lblUser4.Text = "User Field 4"
        Me.lblUser4.TextSize = New System.Drawing.Size(88, 13)
        '
        'lblUser5
        '
        Me.lblUser5.Control = Me.txtUser5
        Me.lblUser5.CustomizationFormText = "User Field 5"
        Me.lblUser5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title5", True))
        Me.lblUser5.Location = New System.Drawing.Point(615, 0)
        Me.lblUser5.Name = "lblUser5"
        Me.lblUser5.Size = New System.Drawing.Size(346, 24)
        Me.lblUser5.Text = "User Field 5"
        Me.lblUser5.TextSize = New System.Drawing.Size(88, 13)
        '
        'lblUser6
        '
        Me.lblUser6.Control = Me.txtUser6
        Me.lblUser6.CustomizationFormText = "User Field 6"
        Me.lblUser6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title6", True))
        Me.lblUser6.Location = New System.Drawing.Point(615, 24)
        Me.lblUser6.Name = "lblUser6"
        Me.lblUser6.Size = New System.Drawing.Size(346, 24)
        Me.lblUser6.Text = "User Field 6"
    End Sub

#End Region

End Class
