Partial Class frmMainPurchase
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentItemsGridAndGeneralEditors()
        Dim SuperToolTip18 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem18 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip19 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem19 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem19 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip20 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem20 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem20 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip21 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem21 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem21 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip22 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem22 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem22 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip23 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem23 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem23 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip24 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem24 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem24 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip25 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem25 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem25 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip26 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem26 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem26 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip27 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem27 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem27 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip28 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem28 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem28 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip29 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem29 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem29 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip30 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem30 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem30 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip31 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem31 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem31 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip32 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem32 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem32 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip33 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem33 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem33 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip34 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem34 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem34 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()

        Me.txtRequester.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton})
        Me.txtRequester.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.txtRequester.Size = New System.Drawing.Size(220, 20)
        Me.txtRequester.StyleController = Me.LayoutControl1
        Me.txtRequester.TabIndex = 61
        Me.cboProject.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPurchase, "Project", True))
        Me.cboProject.Location = New System.Drawing.Point(186, 46)
        Me.cboProject.MenuManager = Me.RibbonControl1
        Me.cboProject.Name = "cboProject"
        Me.cboProject.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboProject.Size = New System.Drawing.Size(194, 20)
        Me.cboProject.StyleController = Me.LayoutControl1
        Me.cboProject.TabIndex = 60
        Me.btnSelShipTo.Location = New System.Drawing.Point(859, 173)
        Me.btnSelShipTo.Name = "btnSelShipTo"
        Me.btnSelShipTo.Size = New System.Drawing.Size(70, 22)
        Me.btnSelShipTo.StyleController = Me.LayoutControl1
        Me.btnSelShipTo.TabIndex = 59
        Me.btnSelShipTo.Text = "Select"
        Me.btnItemAccount.Location = New System.Drawing.Point(855, 400)
        Me.btnItemAccount.Name = "btnItemAccount"
        Me.btnItemAccount.Size = New System.Drawing.Size(155, 22)
        Me.btnItemAccount.StyleController = Me.LayoutControl1
        ToolTipTitleItem18.Text = "Assign Item Account"
        ToolTipItem18.LeftIndent = 6
        ToolTipItem18.Text = "Assign an account to the selected item"
        SuperToolTip18.Items.Add(ToolTipTitleItem18)
        SuperToolTip18.Items.Add(ToolTipItem18)
        Me.btnItemAccount.SuperTip = SuperToolTip18
        Me.btnItemAccount.TabIndex = 58
        Me.btnItemAccount.Text = "Assign Item Account"
        Me.gridPOItems.DataSource = Me.bsPOItems
        Me.gridPOItems.Location = New System.Drawing.Point(141, 254)
        Me.gridPOItems.MainView = Me.GridView1
        Me.gridPOItems.MenuManager = Me.RibbonControl1
        Me.gridPOItems.Name = "gridPOItems"
        Me.gridPOItems.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositorycomboBoxAccounts, Me.RepositoryItemCalcEdit1})
        Me.gridPOItems.Size = New System.Drawing.Size(710, 199)
        Me.gridPOItems.TabIndex = 57
        Me.gridPOItems.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'bsPOItems
        '
        Me.bsPOItems.DataMember = "POItems"
        Me.bsPOItems.DataSource = Me.ZalroZaDataSet
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colItemID, Me.colPO_ID, Me.colPartID, Me.colDate, Me.colItemNo, Me.colDescription, Me.colPartNo, Me.colUnitType, Me.colAccount, Me.colQty, Me.colQtyReceived, Me.colCompleted, Me.colUnitPrice})
        Me.GridView1.GridControl = Me.gridPOItems
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsCustomization.AllowSort = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colItemID
        '
        Me.colItemID.FieldName = "ItemID"
        Me.colItemID.Name = "colItemID"
        '
        'colPO_ID
        '
        Me.colPO_ID.FieldName = "PO_ID"
        Me.colPO_ID.Name = "colPO_ID"
        '
        'colPartID
        '
        Me.colPartID.FieldName = "PartID"
        Me.colPartID.Name = "colPartID"
        '
        'colDate
        '
        Me.colDate.Caption = "Date"
        Me.colDate.FieldName = "PODate"
        Me.colDate.Name = "colDate"
        '
        'colItemNo
        '
        Me.colItemNo.FieldName = "ItemNo"
        Me.colItemNo.Name = "colItemNo"
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 2
        Me.colDescription.Width = 259
        '
        'colPartNo
        '
        Me.colPartNo.FieldName = "PartNo"
        Me.colPartNo.Name = "colPartNo"
        Me.colPartNo.Visible = True
        Me.colPartNo.VisibleIndex = 1
        Me.colPartNo.Width = 100
        '
        'colUnitType
        '
        Me.colUnitType.FieldName = "UnitType"
        Me.colUnitType.Name = "colUnitType"
        Me.colUnitType.Visible = True
        Me.colUnitType.VisibleIndex = 3
        Me.colUnitType.Width = 85
        '
        'colAccount
        '
        Me.colAccount.ColumnEdit = Me.RepositorycomboBoxAccounts
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        Me.colAccount.Visible = True
        Me.colAccount.VisibleIndex = 5
        Me.colAccount.Width = 81
        '
        'RepositorycomboBoxAccounts
        '
        Me.RepositorycomboBoxAccounts.AutoHeight = False
        Me.RepositorycomboBoxAccounts.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositorycomboBoxAccounts.MaxLength = 30
        Me.RepositorycomboBoxAccounts.Name = "RepositorycomboBoxAccounts"
        '
        'colQty
        '
        Me.colQty.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colQty.FieldName = "Qty"
        Me.colQty.Name = "colQty"
        Me.colQty.Visible = True
        Me.colQty.VisibleIndex = 0
        Me.colQty.Width = 43
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'colQtyReceived
        '
        Me.colQtyReceived.FieldName = "QtyReceived"
        Me.colQtyReceived.Name = "colQtyReceived"
        '
        'colCompleted
        '
        Me.colCompleted.FieldName = "Completed"
        Me.colCompleted.Name = "colCompleted"
        '
        'colUnitPrice
        '
        Me.colUnitPrice.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colUnitPrice.FieldName = "UnitPrice"
        Me.colUnitPrice.Name = "colUnitPrice"
        Me.colUnitPrice.Visible = True
        Me.colUnitPrice.VisibleIndex = 4
        Me.colUnitPrice.Width = 70
        '
        'btnTerms
        '
        Me.btnTerms.Location = New System.Drawing.Point(246, 146)
        Me.btnTerms.Name = "btnTerms"
        Me.btnTerms.Size = New System.Drawing.Size(49, 22)
        Me.btnTerms.StyleController = Me.LayoutControl1
        ToolTipTitleItem19.Text = "Select Terms"
        ToolTipItem19.LeftIndent = 6
        ToolTipItem19.Text = "Select a terms assignment from a list"
        SuperToolTip19.Items.Add(ToolTipTitleItem19)
        SuperToolTip19.Items.Add(ToolTipItem19)
        Me.btnTerms.SuperTip = SuperToolTip19
        Me.btnTerms.TabIndex = 56
        Me.btnTerms.Text = "Manage"
        '
        'btnDefaultShipTo
        '
        Me.btnDefaultShipTo.Location = New System.Drawing.Point(548, 173)
        Me.btnDefaultShipTo.Name = "btnDefaultShipTo"
        Me.btnDefaultShipTo.Size = New System.Drawing.Size(158, 22)
        Me.btnDefaultShipTo.StyleController = Me.LayoutControl1
        ToolTipTitleItem20.Text = "Insert Default"
        ToolTipItem20.LeftIndent = 6
        ToolTipItem20.Text = "Inserts the default mailing address"
        SuperToolTip20.Items.Add(ToolTipTitleItem20)
        SuperToolTip20.Items.Add(ToolTipItem20)
        Me.btnDefaultShipTo.SuperTip = SuperToolTip20
        Me.btnDefaultShipTo.TabIndex = 54
        Me.btnDefaultShipTo.Text = "Insert Default"
        '
        'btnInsertRequester
        '
        Me.btnInsertRequester.Location = New System.Drawing.Point(710, 173)
        Me.btnInsertRequester.Name = "btnInsertRequester"
        Me.btnInsertRequester.Size = New System.Drawing.Size(145, 22)
        Me.btnInsertRequester.StyleController = Me.LayoutControl1
        ToolTipTitleItem21.Text = "Insert Requester"
        ToolTipItem21.LeftIndent = 6
        ToolTipItem21.Text = "Inserts requester's name in to the shipping address"
        SuperToolTip21.Items.Add(ToolTipTitleItem21)
        SuperToolTip21.Items.Add(ToolTipItem21)
        Me.btnInsertRequester.SuperTip = SuperToolTip21
        Me.btnInsertRequester.TabIndex = 53
        Me.btnInsertRequester.Text = "Insert Requester"
        '
        'btnSelectVendor
        '
        Me.btnSelectVendor.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsPurchase, "VendorReference", True))
        Me.btnSelectVendor.Location = New System.Drawing.Point(338, 173)
        Me.btnSelectVendor.Name = "btnSelectVendor"
        Me.btnSelectVendor.Size = New System.Drawing.Size(105, 22)
        Me.btnSelectVendor.StyleController = Me.LayoutControl1
        ToolTipTitleItem22.Text = "Select Vendor"
        ToolTipItem22.LeftIndent = 6
        ToolTipItem22.Text = "Select a supplier from the contacts database"
        SuperToolTip22.Items.Add(ToolTipTitleItem22)
        SuperToolTip22.Items.Add(ToolTipItem22)
        Me.btnSelectVendor.SuperTip = SuperToolTip22
        Me.btnSelectVendor.TabIndex = 52
        Me.btnSelectVendor.Text = "Select"
        '
        'txtVendor
        '
        Me.txtVendor.Location = New System.Drawing.Point(106, 77)
        Me.txtVendor.MenuManager = Me.RibbonControl1
        Me.txtVendor.Name = "txtVendor"
        Me.txtVendor.Properties.ReadOnly = True
        Me.txtVendor.Size = New System.Drawing.Size(337, 92)
        Me.txtVendor.StyleController = Me.LayoutControl1
        Me.txtVendor.TabIndex = 43
        Me.txtVendor.UseOptimizedRendering = True
        '
        'txtShipTo
        '
        Me.txtShipTo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPurchase, "ShipTo", True))
        Me.txtShipTo.Location = New System.Drawing.Point(548, 77)
        Me.txtShipTo.MenuManager = Me.RibbonControl1
        Me.txtShipTo.Name = "txtShipTo"
        Me.txtShipTo.Size = New System.Drawing.Size(381, 92)
        Me.txtShipTo.StyleController = Me.LayoutControl1
        Me.txtShipTo.TabIndex = 42
        Me.txtShipTo.UseOptimizedRendering = True
        '
        'txtTotalCosts
        '
        Me.txtTotalCosts.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPurchase, "CostTotal", True))
        Me.txtTotalCosts.Location = New System.Drawing.Point(922, 376)
        Me.txtTotalCosts.MenuManager = Me.RibbonControl1
        Me.txtTotalCosts.Name = "txtTotalCosts"
        Me.txtTotalCosts.Properties.Appearance.Options.UseTextOptions = True
        Me.txtTotalCosts.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtTotalCosts.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.txtTotalCosts.Properties.ReadOnly = True
        Me.txtTotalCosts.Size = New System.Drawing.Size(88, 20)
        Me.txtTotalCosts.StyleController = Me.LayoutControl1
        Me.txtTotalCosts.TabIndex = 38
        '
        'btnCalculateTotal
        '
        Me.btnCalculateTotal.Location = New System.Drawing.Point(855, 350)
        Me.btnCalculateTotal.Name = "btnCalculateTotal"
        Me.btnCalculateTotal.Size = New System.Drawing.Size(155, 22)
        Me.btnCalculateTotal.StyleController = Me.LayoutControl1
        ToolTipTitleItem23.Text = "Calcualate Total"
        ToolTipItem23.LeftIndent = 6
        ToolTipItem23.Text = "Calculates the total amount of the current document"
        SuperToolTip23.Items.Add(ToolTipTitleItem23)
        SuperToolTip23.Items.Add(ToolTipItem23)
        Me.btnCalculateTotal.SuperTip = SuperToolTip23
        Me.btnCalculateTotal.TabIndex = 37
        Me.btnCalculateTotal.Text = "Calculate Total"
        '
        'calcCostOther
        '
        Me.calcCostOther.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPurchase, "CostOther", True))
        Me.calcCostOther.Location = New System.Drawing.Point(922, 326)
        Me.calcCostOther.MenuManager = Me.RibbonControl1
        Me.calcCostOther.Name = "calcCostOther"
        Me.calcCostOther.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcCostOther.Size = New System.Drawing.Size(88, 20)
        Me.calcCostOther.StyleController = Me.LayoutControl1
        Me.calcCostOther.TabIndex = 36
        '
        'calcFreight
        '
        Me.calcFreight.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPurchase, "CostFreight", True))
        Me.calcFreight.Location = New System.Drawing.Point(922, 302)
        Me.calcFreight.MenuManager = Me.RibbonControl1
        Me.calcFreight.Name = "calcFreight"
        Me.calcFreight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcFreight.Size = New System.Drawing.Size(88, 20)
        Me.calcFreight.StyleController = Me.LayoutControl1
        Me.calcFreight.TabIndex = 35
        '
        'calcTaxes
        '
        Me.calcTaxes.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPurchase, "CostTaxes", True))
        Me.calcTaxes.Location = New System.Drawing.Point(922, 278)
        Me.calcTaxes.MenuManager = Me.RibbonControl1
        Me.calcTaxes.Name = "calcTaxes"
        Me.calcTaxes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcTaxes.Size = New System.Drawing.Size(88, 20)
        Me.calcTaxes.StyleController = Me.LayoutControl1
        Me.calcTaxes.TabIndex = 34
        '
        'btnRemovePart
        '
        Me.btnRemovePart.ImageIndex = 2
        Me.btnRemovePart.ImageList = Me.MediumImages
        Me.btnRemovePart.Location = New System.Drawing.Point(24, 356)
        Me.btnRemovePart.Name = "btnRemovePart"
        Me.btnRemovePart.Size = New System.Drawing.Size(113, 30)
        Me.btnRemovePart.StyleController = Me.LayoutControl1
        ToolTipTitleItem24.Text = "Remove Part"
        ToolTipItem24.LeftIndent = 6
        ToolTipItem24.Text = "Removes the selected line item from the list"
        SuperToolTip24.Items.Add(ToolTipTitleItem24)
        SuperToolTip24.Items.Add(ToolTipItem24)
        Me.btnRemovePart.SuperTip = SuperToolTip24
        Me.btnRemovePart.TabIndex = 31
        Me.btnRemovePart.Text = "Remove Part"
        '
        'btnAddNonStock
        '
        Me.btnAddNonStock.ImageIndex = 0
        Me.btnAddNonStock.ImageList = Me.MediumImages
        Me.btnAddNonStock.Location = New System.Drawing.Point(24, 322)
        Me.btnAddNonStock.Name = "btnAddNonStock"
        Me.btnAddNonStock.Size = New System.Drawing.Size(113, 30)
        Me.btnAddNonStock.StyleController = Me.LayoutControl1
        ToolTipTitleItem25.Text = "Add Non-Stock"
        ToolTipItem25.LeftIndent = 6
        ToolTipItem25.Text = "Add a new item line"
        SuperToolTip25.Items.Add(ToolTipTitleItem25)
        SuperToolTip25.Items.Add(ToolTipItem25)
        Me.btnAddNonStock.SuperTip = SuperToolTip25
        Me.btnAddNonStock.TabIndex = 30
        Me.btnAddNonStock.Text = "Add Non-Stock"
        '
        'btnViewPart
        '
        Me.btnViewPart.ImageIndex = 3
        Me.btnViewPart.ImageList = Me.MediumImages
        Me.btnViewPart.Location = New System.Drawing.Point(24, 288)
        Me.btnViewPart.Name = "btnViewPart"
        Me.btnViewPart.Size = New System.Drawing.Size(113, 30)
        Me.btnViewPart.StyleController = Me.LayoutControl1
        ToolTipTitleItem26.Text = "View Part"
        ToolTipItem26.LeftIndent = 6
        ToolTipItem26.Text = "Review information on the selected item"
        SuperToolTip26.Items.Add(ToolTipTitleItem26)
        SuperToolTip26.Items.Add(ToolTipItem26)
        Me.btnViewPart.SuperTip = SuperToolTip26
        Me.btnViewPart.TabIndex = 29
        Me.btnViewPart.Text = "View Part"
        '
        'btnAddPart
        '
        Me.btnAddPart.ImageIndex = 1
        Me.btnAddPart.ImageList = Me.MediumImages
        Me.btnAddPart.Location = New System.Drawing.Point(24, 254)
        Me.btnAddPart.Name = "btnAddPart"
        Me.btnAddPart.Size = New System.Drawing.Size(113, 30)
        Me.btnAddPart.StyleController = Me.LayoutControl1
        ToolTipTitleItem27.Text = "Add Part"
        ToolTipItem27.LeftIndent = 6
        ToolTipItem27.Text = "Insert an item from the inventory database"
        SuperToolTip27.Items.Add(ToolTipTitleItem27)
        SuperToolTip27.Items.Add(ToolTipItem27)
        Me.btnAddPart.SuperTip = SuperToolTip27
        Me.btnAddPart.TabIndex = 28
        Me.btnAddPart.Text = "Add Part"
        '
        'btnProject
        '
        Me.btnProject.Location = New System.Drawing.Point(384, 46)
        Me.btnProject.Name = "btnProject"
        Me.btnProject.Size = New System.Drawing.Size(78, 22)
        Me.btnProject.StyleController = Me.LayoutControl1
        ToolTipTitleItem28.Text = "Select Project"
        ToolTipItem28.LeftIndent = 6
        ToolTipItem28.Text = "Select a project assignment from a list"
        SuperToolTip28.Items.Add(ToolTipTitleItem28)
        SuperToolTip28.Items.Add(ToolTipItem28)
        Me.btnProject.SuperTip = SuperToolTip28
        Me.btnProject.TabIndex = 26
        Me.btnProject.Text = "Manage"
        '
        'btnFOB
        '
        Me.btnFOB.Location = New System.Drawing.Point(759, 146)
        Me.btnFOB.Name = "btnFOB"
        Me.btnFOB.Size = New System.Drawing.Size(76, 22)
        Me.btnFOB.StyleController = Me.LayoutControl1
        ToolTipTitleItem29.Text = "Select FOB"
        ToolTipItem29.LeftIndent = 6
        ToolTipItem29.Text = "Select a freight on board assignment from a list"
        SuperToolTip29.Items.Add(ToolTipTitleItem29)
        SuperToolTip29.Items.Add(ToolTipItem29)
        Me.btnFOB.SuperTip = SuperToolTip29
        Me.btnFOB.TabIndex = 21
        Me.btnFOB.Text = "Manage"
        '
        'btnCarrier
        '
        Me.btnCarrier.Location = New System.Drawing.Point(246, 172)
        Me.btnCarrier.Name = "btnCarrier"
        Me.btnCarrier.Size = New System.Drawing.Size(49, 22)
        Me.btnCarrier.StyleController = Me.LayoutControl1
        ToolTipTitleItem30.Text = "Select Carrier"
        ToolTipItem30.LeftIndent = 6
        ToolTipItem30.Text = "Select a carrier assignment from a list"
        SuperToolTip30.Items.Add(ToolTipTitleItem30)
        SuperToolTip30.Items.Add(ToolTipItem30)
        Me.btnCarrier.SuperTip = SuperToolTip30
        Me.btnCarrier.TabIndex = 22
        Me.btnCarrier.Text = "Manage"
        '
        'btnCostCenter
        '
        Me.btnCostCenter.Location = New System.Drawing.Point(385, 72)
        Me.btnCostCenter.Name = "btnCostCenter"
        Me.btnCostCenter.Size = New System.Drawing.Size(77, 22)
        Me.btnCostCenter.StyleController = Me.LayoutControl1
        ToolTipTitleItem31.Text = "Select Cost Center"
        ToolTipItem31.LeftIndent = 6
        ToolTipItem31.Text = "Select a cost center assignment from a list"
        SuperToolTip31.Items.Add(ToolTipTitleItem31)
        SuperToolTip31.Items.Add(ToolTipItem31)
        Me.btnCostCenter.SuperTip = SuperToolTip31
        Me.btnCostCenter.TabIndex = 14
        Me.btnCostCenter.Text = "Manage"
        '
        'btnClassification
        '
        Me.btnClassification.Location = New System.Drawing.Point(384, 98)
        Me.btnClassification.Name = "btnClassification"
        Me.btnClassification.Size = New System.Drawing.Size(78, 22)
        Me.btnClassification.StyleController = Me.LayoutControl1
        ToolTipTitleItem32.Text = "Select Classification"
        ToolTipItem32.LeftIndent = 6
        ToolTipItem32.Text = "Select a classification assignment from a list"
        SuperToolTip32.Items.Add(ToolTipTitleItem32)
        SuperToolTip32.Items.Add(ToolTipItem32)
        Me.btnClassification.SuperTip = SuperToolTip32
        Me.btnClassification.TabIndex = 12
        Me.btnClassification.Text = "Manage"
        '
        'btnCheckReference
        '
        Me.btnCheckReference.Location = New System.Drawing.Point(439, 77)
        Me.btnCheckReference.Name = "btnCheckReference"
        Me.btnCheckReference.Size = New System.Drawing.Size(49, 22)
        Me.btnCheckReference.StyleController = Me.LayoutControl1
        ToolTipTitleItem33.Text = "Check Identifier"
        ToolTipItem33.LeftIndent = 6
        ToolTipItem33.Text = "Checks to see if the supplied identifer is unique"
        SuperToolTip33.Items.Add(ToolTipTitleItem33)
        SuperToolTip33.Items.Add(ToolTipItem33)
        Me.btnCheckReference.SuperTip = SuperToolTip33
        Me.btnCheckReference.TabIndex = 11
        Me.btnCheckReference.Text = "Check"
        '
        'txtPONum
        '
        Me.txtPONum.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPurchase, "PONum", True))
        Me.txtPONum.Location = New System.Drawing.Point(290, 77)
        Me.txtPONum.MenuManager = Me.RibbonControl1
        Me.txtPONum.Name = "txtPONum"
        Me.txtPONum.Properties.MaxLength = 20
        Me.txtPONum.Size = New System.Drawing.Size(145, 20)
        Me.txtPONum.StyleController = Me.LayoutControl1
        Me.txtPONum.TabIndex = 7
        '
        'dateNeeded
        '
        Me.dateNeeded.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPurchase, "DateRequired", True))
        Me.dateNeeded.EditValue = Nothing
        Me.dateNeeded.Location = New System.Drawing.Point(850, 77)
        Me.dateNeeded.MenuManager = Me.RibbonControl1
        Me.dateNeeded.MinimumSize = New System.Drawing.Size(75, 20)
        Me.dateNeeded.Name = "dateNeeded"
        Me.dateNeeded.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateNeeded.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateNeeded.Size = New System.Drawing.Size(148, 20)
        Me.dateNeeded.StyleController = Me.LayoutControl1
        Me.dateNeeded.TabIndex = 6
        '
        'dateCreated
        '
        Me.dateCreated.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPurchase, "PODate", True))
        Me.dateCreated.EditValue = Nothing
        Me.dateCreated.Location = New System.Drawing.Point(103, 77)
        Me.dateCreated.MenuManager = Me.RibbonControl1
        Me.dateCreated.MinimumSize = New System.Drawing.Size(75, 20)
        Me.dateCreated.Name = "dateCreated"
        Me.dateCreated.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateCreated.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateCreated.Size = New System.Drawing.Size(116, 20)
        Me.dateCreated.StyleController = Me.LayoutControl1
        Me.dateCreated.TabIndex = 4
        '
        'cboClassification
        '
        Me.cboClassification.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPurchase, "Classification", True))
        Me.cboClassification.Location = New System.Drawing.Point(186, 98)
        Me.cboClassification.MenuManager = Me.RibbonControl1
        Me.cboClassification.Name = "cboClassification"
        Me.cboClassification.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboClassification.Properties.MaxLength = 30
        Me.cboClassification.Size = New System.Drawing.Size(194, 20)
        Me.cboClassification.StyleController = Me.LayoutControl1
        Me.cboClassification.TabIndex = 8
        '
        'cboCostCenter
        '
        Me.cboCostCenter.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPurchase, "CostCenter", True))
        Me.cboCostCenter.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPurchase, "CostCenter", True))
        Me.cboCostCenter.Location = New System.Drawing.Point(186, 72)
        Me.cboCostCenter.MenuManager = Me.RibbonControl1
        Me.cboCostCenter.Name = "cboCostCenter"
        Me.cboCostCenter.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCostCenter.Properties.MaxLength = 30
        Me.cboCostCenter.Size = New System.Drawing.Size(195, 20)
        Me.cboCostCenter.StyleController = Me.LayoutControl1
        Me.cboCostCenter.TabIndex = 10
        '
        'cboTerms
        '
        Me.cboTerms.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPurchase, "Terms", True))
        Me.cboTerms.Location = New System.Drawing.Point(103, 146)
        Me.cboTerms.MenuManager = Me.RibbonControl1
        Me.cboTerms.Name = "cboTerms"
        Me.cboTerms.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTerms.Properties.MaxLength = 30
        Me.cboTerms.Size = New System.Drawing.Size(139, 20)
        Me.cboTerms.StyleController = Me.LayoutControl1
        Me.cboTerms.TabIndex = 55
        '
        'cboFOB
        '
        Me.cboFOB.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPurchase, "FOB", True))
        Me.cboFOB.Location = New System.Drawing.Point(598, 146)
        Me.cboFOB.MenuManager = Me.RibbonControl1
        Me.cboFOB.Name = "cboFOB"
        Me.cboFOB.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboFOB.Properties.MaxLength = 30
        Me.cboFOB.Size = New System.Drawing.Size(157, 20)
        Me.cboFOB.StyleController = Me.LayoutControl1
        ToolTipTitleItem34.Text = "Freight On Board (FOB)"
        ToolTipItem34.LeftIndent = 6
        ToolTipItem34.Text = "Also Known as Free on Board. " & vbCrLf & "Defines Shipping point, freight prepaid, etc."
        SuperToolTip34.Items.Add(ToolTipTitleItem34)
        SuperToolTip34.Items.Add(ToolTipItem34)
        Me.cboFOB.SuperTip = SuperToolTip34
        Me.cboFOB.TabIndex = 18
        '
        'cboCarrier
        '
        Me.cboCarrier.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPurchase, "Carrier", True))
        Me.cboCarrier.Location = New System.Drawing.Point(103, 175)
        Me.cboCarrier.MenuManager = Me.RibbonControl1
        Me.cboCarrier.Name = "cboCarrier"
        Me.cboCarrier.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCarrier.Properties.MaxLength = 30
        Me.cboCarrier.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.cboCarrier.Size = New System.Drawing.Size(139, 20)
        Me.cboCarrier.StyleController = Me.LayoutControl1
        Me.cboCarrier.TabIndex = 19
        '
        'txtBuyer
        '
        Me.txtBuyer.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsPurchase, "Buyer", True))
        Me.txtBuyer.Location = New System.Drawing.Point(366, 146)
        Me.txtBuyer.MenuManager = Me.RibbonControl1
        Me.txtBuyer.Name = "txtBuyer"
        Me.txtBuyer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtBuyer.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.HideTextEditor
        Me.txtBuyer.Size = New System.Drawing.Size(161, 20)
        Me.txtBuyer.StyleController = Me.LayoutControl1
        Me.txtBuyer.TabIndex = 15
        '
        'txtUser2
        '
        Me.txtUser2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPurchase, "User2", True))
        Me.txtUser2.Location = New System.Drawing.Point(668, 101)
        Me.txtUser2.MenuManager = Me.RibbonControl1
        Me.txtUser2.Name = "txtUser2"
        Me.txtUser2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser2.Size = New System.Drawing.Size(240, 20)
        Me.txtUser2.StyleController = Me.LayoutControl1
        Me.txtUser2.TabIndex = 45
        '
        'txtUser3
        '
        Me.txtUser3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPurchase, "User3", True))
        Me.txtUser3.Location = New System.Drawing.Point(668, 125)
        Me.txtUser3.MenuManager = Me.RibbonControl1
        Me.txtUser3.Name = "txtUser3"
        Me.txtUser3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser3.Size = New System.Drawing.Size(240, 20)
        Me.txtUser3.StyleController = Me.LayoutControl1
        Me.txtUser3.TabIndex = 46
        '
        'txtUser4
        '
        Me.txtUser4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPurchase, "User4", True))
        Me.txtUser4.Location = New System.Drawing.Point(668, 149)
        Me.txtUser4.MenuManager = Me.RibbonControl1
        Me.txtUser4.Name = "txtUser4"
        Me.txtUser4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser4.Size = New System.Drawing.Size(240, 20)
        Me.txtUser4.StyleController = Me.LayoutControl1
        Me.txtUser4.TabIndex = 47
        '
        'cboPriority
        '
        Me.cboPriority.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsPurchase, "Priority", True))
        Me.cboPriority.Location = New System.Drawing.Point(863, 146)
        Me.cboPriority.MenuManager = Me.RibbonControl1
        Me.cboPriority.Name = "cboPriority"
        Me.cboPriority.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPriority.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Urgent", 0, 7), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("High", 1, 8), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Normal", 2, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Low", 3, 10)})
        Me.cboPriority.Properties.SmallImages = Me.gridImages
        Me.cboPriority.Size = New System.Drawing.Size(135, 20)
        Me.cboPriority.StyleController = Me.LayoutControl1
        Me.cboPriority.TabIndex = 27
        '
        'cboDepartment
        '
        Me.cboDepartment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPurchase, "Department", True))
        Me.cboDepartment.Location = New System.Drawing.Point(186, 124)
        Me.cboDepartment.MenuManager = Me.RibbonControl1
        Me.cboDepartment.Name = "cboDepartment"
        Me.cboDepartment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboDepartment.Properties.MaxLength = 30
        Me.cboDepartment.Size = New System.Drawing.Size(194, 20)
        Me.cboDepartment.StyleController = Me.LayoutControl1
        Me.cboDepartment.TabIndex = 75
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False

    End Sub

End Class
