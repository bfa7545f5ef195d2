Partial Class frmMainPurchase
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentLookupColumnsDockAndEndInit()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainPurchase))
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        '
        'colDate1
        '
        Me.colDate1.Caption = "Date"
        Me.colDate1.FieldName = "PODate"
        Me.colDate1.Name = "colDate1"
        Me.colDate1.OptionsColumn.AllowEdit = False
        '
        'colDocType
        '
        Me.colDocType.FieldName = "DocType"
        Me.colDocType.Name = "colDocType"
        Me.colDocType.OptionsColumn.AllowEdit = False
        '
        'colSupplier
        '
        Me.colSupplier.FieldName = "Supplier"
        Me.colSupplier.Name = "colSupplier"
        Me.colSupplier.OptionsColumn.AllowEdit = False
        Me.colSupplier.Visible = True
        Me.colSupplier.VisibleIndex = 5
        Me.colSupplier.Width = 179
        '
        'colPriority
        '
        Me.colPriority.ColumnEdit = Me.RepositoryItemImageComboBoxPriority
        Me.colPriority.FieldName = "Priority"
        Me.colPriority.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.colPriority.ImageIndex = 6
        Me.colPriority.Name = "colPriority"
        Me.colPriority.OptionsColumn.AllowEdit = False
        Me.colPriority.OptionsColumn.AllowSize = False
        Me.colPriority.OptionsColumn.FixedWidth = True
        Me.colPriority.OptionsColumn.ShowCaption = False
        Me.colPriority.Visible = True
        Me.colPriority.VisibleIndex = 1
        Me.colPriority.Width = 38
        '
        'RepositoryItemImageComboBoxPriority
        '
        Me.RepositoryItemImageComboBoxPriority.AutoHeight = False
        Me.RepositoryItemImageComboBoxPriority.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.RepositoryItemImageComboBoxPriority.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemImageComboBoxPriority.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Urgent", CType(0, Short), 7), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("High", CType(1, Short), 8), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Normal", CType(2, Short), -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Low", CType(3, Short), 10)})
        Me.RepositoryItemImageComboBoxPriority.Name = "RepositoryItemImageComboBoxPriority"
        Me.RepositoryItemImageComboBoxPriority.SmallImages = Me.gridImages
        '
        'colDateRequired
        '
        Me.colDateRequired.FieldName = "DateRequired"
        Me.colDateRequired.Name = "colDateRequired"
        Me.colDateRequired.OptionsColumn.AllowEdit = False
        '
        'colDatePromised
        '
        Me.colDatePromised.FieldName = "DatePromised"
        Me.colDatePromised.Name = "colDatePromised"
        Me.colDatePromised.OptionsColumn.AllowEdit = False
        Me.colDatePromised.Visible = True
        Me.colDatePromised.VisibleIndex = 4
        Me.colDatePromised.Width = 123
        '
        'colCostFreight
        '
        Me.colCostFreight.FieldName = "CostFreight"
        Me.colCostFreight.Name = "colCostFreight"
        Me.colCostFreight.OptionsColumn.AllowEdit = False
        '
        'colDateOrdered
        '
        Me.colDateOrdered.FieldName = "DateOrdered"
        Me.colDateOrdered.Name = "colDateOrdered"
        Me.colDateOrdered.OptionsColumn.AllowEdit = False
        Me.colDateOrdered.Visible = True
        Me.colDateOrdered.VisibleIndex = 3
        Me.colDateOrdered.Width = 138
        '
        'colCostCenter
        '
        Me.colCostCenter.FieldName = "CostCenter"
        Me.colCostCenter.Name = "colCostCenter"
        Me.colCostCenter.OptionsColumn.AllowEdit = False
        '
        'colCategory
        '
        Me.colCategory.FieldName = "Category"
        Me.colCategory.Name = "colCategory"
        Me.colCategory.OptionsColumn.AllowEdit = False
        '
        'colRequesterID
        '
        Me.colRequesterID.Caption = "Requester"
        Me.colRequesterID.ColumnEdit = Me.mployLookUpEdit
        Me.colRequesterID.FieldName = "RequesterID"
        Me.colRequesterID.Name = "colRequesterID"
        Me.colRequesterID.OptionsColumn.AllowEdit = False
        '
        'mployLookUpEdit
        '
        Me.mployLookUpEdit.AutoHeight = False
        Me.mployLookUpEdit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.mployLookUpEdit.DataSource = Me.bsEmployees
        Me.mployLookUpEdit.DisplayMember = "FullName"
        Me.mployLookUpEdit.Name = "mployLookUpEdit"
        Me.mployLookUpEdit.NullText = " "
        Me.mployLookUpEdit.ValueMember = "EmployID"
        '
        'bsEmployees
        '
        Me.bsEmployees.DataMember = "Employees"
        Me.bsEmployees.DataSource = Me.MCMainDataSet
        '
        'MCMainDataSet
        '
        Me.MCMainDataSet.DataSetName = "MCMainDataSet"
        Me.MCMainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'colUsedOn
        '
        Me.colUsedOn.FieldName = "UsedOn"
        Me.colUsedOn.Name = "colUsedOn"
        Me.colUsedOn.OptionsColumn.AllowEdit = False
        '
        'colApproved
        '
        Me.colApproved.FieldName = "Approved"
        Me.colApproved.Name = "colApproved"
        Me.colApproved.OptionsColumn.AllowEdit = False
        '
        'colCarrier
        '
        Me.colCarrier.FieldName = "Carrier"
        Me.colCarrier.Name = "colCarrier"
        Me.colCarrier.OptionsColumn.AllowEdit = False
        '
        'colNotes
        '
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        Me.colNotes.OptionsColumn.AllowEdit = False
        '
        'colCostTaxes
        '
        Me.colCostTaxes.FieldName = "CostTaxes"
        Me.colCostTaxes.Name = "colCostTaxes"
        Me.colCostTaxes.OptionsColumn.AllowEdit = False
        '
        'colCostOther
        '
        Me.colCostOther.FieldName = "CostOther"
        Me.colCostOther.Name = "colCostOther"
        Me.colCostOther.OptionsColumn.AllowEdit = False
        '
        'colIsBlanket
        '
        Me.colIsBlanket.FieldName = "IsBlanket"
        Me.colIsBlanket.Name = "colIsBlanket"
        Me.colIsBlanket.OptionsColumn.AllowEdit = False
        '
        'colTaxable
        '
        Me.colTaxable.FieldName = "Taxable"
        Me.colTaxable.Name = "colTaxable"
        Me.colTaxable.OptionsColumn.AllowEdit = False
        '
        'colVendorID
        '
        Me.colVendorID.FieldName = "VendorID"
        Me.colVendorID.Name = "colVendorID"
        Me.colVendorID.OptionsColumn.AllowEdit = False
        '
        'colBuyer
        '
        Me.colBuyer.ColumnEdit = Me.mployLookUpEdit
        Me.colBuyer.FieldName = "Buyer"
        Me.colBuyer.Name = "colBuyer"
        Me.colBuyer.OptionsColumn.AllowEdit = False
        '
        'colApproval1
        '
        Me.colApproval1.FieldName = "Approval1"
        Me.colApproval1.Name = "colApproval1"
        Me.colApproval1.OptionsColumn.AllowEdit = False
        '
        'colApproval2
        '
        Me.colApproval2.FieldName = "Approval2"
        Me.colApproval2.Name = "colApproval2"
        Me.colApproval2.OptionsColumn.AllowEdit = False
        '
        'colApproval3
        '
        Me.colApproval3.FieldName = "Approval3"
        Me.colApproval3.Name = "colApproval3"
        Me.colApproval3.OptionsColumn.AllowEdit = False
        '
        'colProject
        '
        Me.colProject.FieldName = "Project"
        Me.colProject.Name = "colProject"
        Me.colProject.OptionsColumn.AllowEdit = False
        Me.colProject.Visible = True
        Me.colProject.VisibleIndex = 8
        Me.colProject.Width = 215
        '
        'colCostTotal
        '
        Me.colCostTotal.FieldName = "CostTotal"
        Me.colCostTotal.Name = "colCostTotal"
        Me.colCostTotal.OptionsColumn.AllowEdit = False
        '
        'colTemp
        '
        Me.colTemp.FieldName = "Temp"
        Me.colTemp.Name = "colTemp"
        Me.colTemp.OptionsColumn.AllowEdit = False
        '
        'colShipTo
        '
        Me.colShipTo.FieldName = "ShipTo"
        Me.colShipTo.Name = "colShipTo"
        Me.colShipTo.OptionsColumn.AllowEdit = False
        '
        'colComments
        '
        Me.colComments.FieldName = "Comments"
        Me.colComments.Name = "colComments"
        Me.colComments.OptionsColumn.AllowEdit = False
        '
        'colContact
        '
        Me.colContact.FieldName = "Contact"
        Me.colContact.Name = "colContact"
        Me.colContact.OptionsColumn.AllowEdit = False
        '
        'colClientCnt
        '
        Me.colClientCnt.FieldName = "ClientCnt"
        Me.colClientCnt.Name = "colClientCnt"
        Me.colClientCnt.OptionsColumn.AllowEdit = False
        '
        'colTaskUID
        '
        Me.colTaskUID.FieldName = "TaskUID"
        Me.colTaskUID.Name = "colTaskUID"
        Me.colTaskUID.OptionsColumn.AllowEdit = False
        '
        'colUseEmail
        '
        Me.colUseEmail.FieldName = "UseEmail"
        Me.colUseEmail.Name = "colUseEmail"
        Me.colUseEmail.OptionsColumn.AllowEdit = False
        '
        'colSentEmail
        '
        Me.colSentEmail.FieldName = "SentEmail"
        Me.colSentEmail.Name = "colSentEmail"
        Me.colSentEmail.OptionsColumn.AllowEdit = False
        '
        'colMailTo
        '
        Me.colMailTo.FieldName = "MailTo"
        Me.colMailTo.Name = "colMailTo"
        Me.colMailTo.OptionsColumn.AllowEdit = False
        '
        'colDepartment
        '
        Me.colDepartment.FieldName = "Department"
        Me.colDepartment.Name = "colDepartment"
        Me.colDepartment.OptionsColumn.AllowEdit = False
        '
        'colClassification
        '
        Me.colClassification.FieldName = "Classification"
        Me.colClassification.Name = "colClassification"
        Me.colClassification.OptionsColumn.AllowEdit = False
        Me.colClassification.Visible = True
        Me.colClassification.VisibleIndex = 7
        Me.colClassification.Width = 220
        '
        'colPOPrinted
        '
        Me.colPOPrinted.FieldName = "POPrinted"
        Me.colPOPrinted.Name = "colPOPrinted"
        Me.colPOPrinted.OptionsColumn.AllowEdit = False
        '
        'colReqPrinted
        '
        Me.colReqPrinted.FieldName = "ReqPrinted"
        Me.colReqPrinted.Name = "colReqPrinted"
        Me.colReqPrinted.OptionsColumn.AllowEdit = False
        '
        'colBlanketCnt
        '
        Me.colBlanketCnt.FieldName = "BlanketCnt"
        Me.colBlanketCnt.Name = "colBlanketCnt"
        Me.colBlanketCnt.OptionsColumn.AllowEdit = False
        '
        'colLastChange
        '
        Me.colLastChange.FieldName = "LastChange"
        Me.colLastChange.Name = "colLastChange"
        Me.colLastChange.OptionsColumn.AllowEdit = False
        '
        'colPromised
        '
        Me.colPromised.FieldName = "Promised"
        Me.colPromised.Name = "colPromised"
        Me.colPromised.OptionsColumn.AllowEdit = False
        '
        'colConfirmation
        '
        Me.colConfirmation.FieldName = "Confirmation"
        Me.colConfirmation.Name = "colConfirmation"
        Me.colConfirmation.OptionsColumn.AllowEdit = False
        '
        'colInvoiceNo
        '
        Me.colInvoiceNo.FieldName = "InvoiceNo"
        Me.colInvoiceNo.Name = "colInvoiceNo"
        Me.colInvoiceNo.OptionsColumn.AllowEdit = False
        '
        'colDateCompleted
        '
        Me.colDateCompleted.FieldName = "DateCompleted"
        Me.colDateCompleted.Name = "colDateCompleted"
        Me.colDateCompleted.OptionsColumn.AllowEdit = False
        Me.colDateCompleted.Visible = True
        Me.colDateCompleted.VisibleIndex = 9
        Me.colDateCompleted.Width = 121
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
        'colEmployCnt
        '
        Me.colEmployCnt.FieldName = "EmployCnt"
        Me.colEmployCnt.Name = "colEmployCnt"
        Me.colEmployCnt.OptionsColumn.AllowEdit = False
        '
        'colReqNotes
        '
        Me.colReqNotes.FieldName = "ReqNotes"
        Me.colReqNotes.Name = "colReqNotes"
        Me.colReqNotes.OptionsColumn.AllowEdit = False
        '
        'colDocNotes
        '
        Me.colDocNotes.FieldName = "DocNotes"
        Me.colDocNotes.Name = "colDocNotes"
        Me.colDocNotes.OptionsColumn.AllowEdit = False
        '
        'colVendorReference
        '
        Me.colVendorReference.FieldName = "VendorReference"
        Me.colVendorReference.Name = "colVendorReference"
        Me.colVendorReference.OptionsColumn.AllowEdit = False
        Me.colVendorReference.Visible = True
        Me.colVendorReference.VisibleIndex = 6
        Me.colVendorReference.Width = 132
        '
        'colTerms
        '
        Me.colTerms.FieldName = "Terms"
        Me.colTerms.Name = "colTerms"
        Me.colTerms.OptionsColumn.AllowEdit = False
        '
        'colFOB
        '
        Me.colFOB.FieldName = "FOB"
        Me.colFOB.Name = "colFOB"
        Me.colFOB.OptionsColumn.AllowEdit = False
        '
        'colDatePaid
        '
        Me.colDatePaid.FieldName = "DatePaid"
        Me.colDatePaid.Name = "colDatePaid"
        Me.colDatePaid.OptionsColumn.AllowEdit = False
        '
        'colPaymentMethod
        '
        Me.colPaymentMethod.FieldName = "PaymentMethod"
        Me.colPaymentMethod.Name = "colPaymentMethod"
        Me.colPaymentMethod.OptionsColumn.AllowEdit = False
        '
        'colRecorded
        '
        Me.colRecorded.FieldName = "Recorded"
        Me.colRecorded.Name = "colRecorded"
        Me.colRecorded.OptionsColumn.AllowEdit = False
        '
        'colAssetID
        '
        Me.colAssetID.FieldName = "AssetID"
        Me.colAssetID.Name = "colAssetID"
        Me.colAssetID.OptionsColumn.AllowEdit = False
        '
        'colAssetName
        '
        Me.colAssetName.FieldName = "AssetName"
        Me.colAssetName.Name = "colAssetName"
        Me.colAssetName.OptionsColumn.AllowEdit = False
        '
        'colTaskRef
        '
        Me.colTaskRef.FieldName = "TaskRef"
        Me.colTaskRef.Name = "colTaskRef"
        Me.colTaskRef.OptionsColumn.AllowEdit = False
        '
        'tabDetails
        '
        Me.tabDetails.Controls.Add(Me.LayoutControl1)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Size = New System.Drawing.Size(1034, 477)
        Me.tabDetails.Text = "Details"
        '
        'MCMainDataSetBindingSource
        '
        Me.MCMainDataSetBindingSource.DataSource = Me.MCMainDataSet
        Me.MCMainDataSetBindingSource.Position = 0
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel1})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.DockPanel1.ID = New System.Guid("0d4f7d73-e7a8-4cda-9d55-887ddf6d43ba")
        Me.DockPanel1.Location = New System.Drawing.Point(0, 145)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(219, 200)
        Me.DockPanel1.Size = New System.Drawing.Size(219, 505)
        Me.DockPanel1.Text = "Shortcuts"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.NavBar)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 25)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(211, 476)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'NavBar
        '
        Me.NavBar.ActiveGroup = Me.ngShortcuts
        Me.NavBar.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBar.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.ngShortcuts, Me.NavBarGroup1})
        Me.NavBar.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.nbPreviewCurrent, Me.nbFilterWizard, Me.nbDefaultSort, Me.nbPreviewRFQ, Me.nbReceiveAll})
        Me.NavBar.LargeImages = Me.LargeImages
        Me.NavBar.Location = New System.Drawing.Point(0, 0)
        Me.NavBar.Name = "NavBar"
        Me.NavBar.OptionsNavPane.ExpandedWidth = 211
        Me.NavBar.Size = New System.Drawing.Size(211, 476)
        Me.NavBar.SmallImages = Me.MediumImages
        Me.NavBar.TabIndex = 1
        Me.NavBar.Text = "Quick Filters"
        '
        'ngShortcuts
        '
        Me.ngShortcuts.Caption = "Purchasing and Receiving"
        Me.ngShortcuts.Expanded = True
        Me.ngShortcuts.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbPreviewCurrent), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbPreviewRFQ), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbReceiveAll)})
        Me.ngShortcuts.LargeImageIndex = 39
        Me.ngShortcuts.Name = "ngShortcuts"
        '
        'nbPreviewCurrent
        '
        Me.nbPreviewCurrent.Caption = "Preview Current Document"
        Me.nbPreviewCurrent.Hint = "Print preview of current document"
        Me.nbPreviewCurrent.Name = "nbPreviewCurrent"
        Me.nbPreviewCurrent.SmallImageIndex = 4
        '
        'nbPreviewRFQ
        '
        Me.nbPreviewRFQ.Caption = "Preview Request for Quotation"
        Me.nbPreviewRFQ.Hint = "Print preview of request for quotation"
        Me.nbPreviewRFQ.Name = "nbPreviewRFQ"
        Me.nbPreviewRFQ.SmallImageIndex = 4
        '
        'nbReceiveAll
        '
        Me.nbReceiveAll.Caption = "Receive All Items"
        Me.nbReceiveAll.Hint = "Recieve all items for current document"
        Me.nbReceiveAll.Name = "nbReceiveAll"
        Me.nbReceiveAll.SmallImageIndex = 7
        '
        'NavBarGroup1
        '
        Me.NavBarGroup1.Caption = "Quick Filters"
        Me.NavBarGroup1.Expanded = True
        Me.NavBarGroup1.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbFilterWizard), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbDefaultSort)})
        Me.NavBarGroup1.LargeImageIndex = 40
        Me.NavBarGroup1.Name = "NavBarGroup1"
        '
        'nbFilterWizard
        '
        Me.nbFilterWizard.Caption = "Filter Wizard"
        Me.nbFilterWizard.Hint = "Opens the custom filter wizard"
        Me.nbFilterWizard.Name = "nbFilterWizard"
        Me.nbFilterWizard.SmallImageIndex = 5
        '
        'nbDefaultSort
        '
        Me.nbDefaultSort.Caption = "Default Sort"
        Me.nbDefaultSort.Hint = "Filters the database by default settings"
        Me.nbDefaultSort.Name = "nbDefaultSort"
        Me.nbDefaultSort.SmallImageIndex = 6
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Office 2010 Blue"
        '
        'taSpecial
        '
        Me.taSpecial.ClearBeforeFill = True
        '
        'taEmployees
        '
        Me.taEmployees.ClearBeforeFill = True
        '
        'rbAddItem
        '
        Me.rbAddItem.Caption = "Add Item"
        Me.rbAddItem.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbAddItem.Id = 89
        Me.rbAddItem.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Insert))
        Me.rbAddItem.Name = "rbAddItem"
        '
        'frmMainPurchase
        '
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.[False]
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1259, 682)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMainPurchase"
        Me.Ribbon = Me.RibbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Purchasing and Receiving"
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPurchase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZalroZaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl1.ResumeLayout(False)
        CType(Me.ckPrintTerms.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckPrintNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckPrintSpecial.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSpecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSubTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboUsedOn.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAsset.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSField8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSField7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSField6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSField5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSField4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSField3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSField2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSField1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridSpecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRequester.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboProject.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridPOItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPOItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositorycomboBoxAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtVendor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShipTo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalCosts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcCostOther.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcFreight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcTaxes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPONum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateNeeded.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateNeeded.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateCreated.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateCreated.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboClassification.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCostCenter.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTerms.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboFOB.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCarrier.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBuyer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUser4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPriority.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboDepartment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabSpecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tabGeneralInfo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupGeneral, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDocNumber, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblRequester, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDateNeeded, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupDocAssignments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblBuyer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFOB, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTerms, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCarrier, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lgPriority, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPriority, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblVendor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblShipTo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblProject, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblCostCenter, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblClassification, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDepartment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUsedOn, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblUser1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblAsset, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpSpecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSField1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSField2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSField3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblGridSpecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSField4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSUser5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSField6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSField7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSField8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTaxes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblFreight, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblOtherCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblTotalCosts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPOItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblSubTotal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabStatus.ResumeLayout(False)
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControl2.ResumeLayout(False)
        CType(Me.txtPaymentMethod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datePaid.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datePaid.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAttachments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckEmailSent.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateCompleted.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateCompleted.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInvoiceNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtApproval3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtApproval2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtApproval1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.radioDocType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckIsTaxable.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConfirmation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateOrdered.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateOrdered.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckIsBlacket.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datePromised.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.datePromised.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDateOrdered, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblConfirmation, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblInvoiceNo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDateCompleted, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDatePromised, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpApproval, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblApproval1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblApproval2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblApproval3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDocType, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Attachments, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlGroup12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItem49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lgPayment, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblDatePaid, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.lblPaymentMethod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.tabLookup.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.txtBarcodeFind.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckShowGrouping.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckFilterRow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.gridLookup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBoxPriority, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.mployLookUpEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDetails.ResumeLayout(False)
        CType(Me.MCMainDataSetBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.NavBar, System.ComponentModel.ISupportInitialize).EndInit()
        ' Set after the EndInits: Mono's BindingSource finds no columns to sort on before them.
        Me.bsPurchase.Sort = "PONum"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
