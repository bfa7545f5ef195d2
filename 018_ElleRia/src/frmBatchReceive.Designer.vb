<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBatchReceive
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBatchReceive))
        Me.bsPOItems = New System.Windows.Forms.BindingSource()
        Me.ZalroZaDataSet = New ElleRia.ZalroZaDataSet()
        Me.taPOItems = New ElleRia.ZalroZaDataSetTableAdapters.POItemsTableAdapter()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colItemID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPO_ID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colQtyReceived = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompleted = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemCalcEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit()
        Me.colDateReceived = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.rbSelectAll = New DevExpress.XtraBars.BarButtonItem()
        Me.rbClearAll = New DevExpress.XtraBars.BarButtonItem()
        Me.rbReceiveSelected = New DevExpress.XtraBars.BarButtonItem()
        Me.ckAvgPrice = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemCheckEdit1 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.ckUpdateCosts = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemCheckEdit2 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.ckUpdateInventory = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemCheckEdit3 = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.rbClose = New DevExpress.XtraBars.BarButtonItem()
        Me.lblPONumber = New DevExpress.XtraBars.BarStaticItem()
        Me.components = New System.ComponentModel.Container()
        Me.largeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgSelection = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgReceive = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgOptions = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgExit = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        CType(Me.bsPOItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZalroZaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bsPOItems
        '
        Me.bsPOItems.DataMember = "POItems"
        Me.bsPOItems.DataSource = Me.ZalroZaDataSet
        '
        'ZalroZaDataSet
        '
        Me.ZalroZaDataSet.DataSetName = "ZalroZaDataSet"
        Me.ZalroZaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'taPOItems
        '
        Me.taPOItems.ClearBeforeFill = True
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.bsPOItems
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 145)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCalcEdit1})
        Me.GridControl1.Size = New System.Drawing.Size(1024, 443)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colItemID, Me.colPO_ID, Me.colPartID, Me.colDate, Me.colItemNo, Me.colDescription, Me.colPartNo, Me.colUnitType, Me.colAccount, Me.colQty, Me.colQtyReceived, Me.colCompleted, Me.colUnitPrice, Me.colDateReceived})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colUnitPrice, DevExpress.Data.ColumnSortOrder.Descending)})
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
        Me.colDate.FieldName = "Date"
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
        Me.colDescription.VisibleIndex = 1
        '
        'colPartNo
        '
        Me.colPartNo.FieldName = "PartNo"
        Me.colPartNo.Name = "colPartNo"
        Me.colPartNo.Visible = True
        Me.colPartNo.VisibleIndex = 2
        '
        'colUnitType
        '
        Me.colUnitType.FieldName = "UnitType"
        Me.colUnitType.Name = "colUnitType"
        Me.colUnitType.Visible = True
        Me.colUnitType.VisibleIndex = 3
        '
        'colAccount
        '
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        '
        'colQty
        '
        Me.colQty.Caption = "Qty Ordered"
        Me.colQty.FieldName = "Qty"
        Me.colQty.Name = "colQty"
        Me.colQty.Visible = True
        Me.colQty.VisibleIndex = 4
        '
        'colQtyReceived
        '
        Me.colQtyReceived.Caption = "Previous Rec'd"
        Me.colQtyReceived.FieldName = "QtyReceived"
        Me.colQtyReceived.Name = "colQtyReceived"
        Me.colQtyReceived.Visible = True
        Me.colQtyReceived.VisibleIndex = 5
        '
        'colCompleted
        '
        Me.colCompleted.FieldName = "Completed"
        Me.colCompleted.Name = "colCompleted"
        Me.colCompleted.Visible = True
        Me.colCompleted.VisibleIndex = 6
        '
        'colUnitPrice
        '
        Me.colUnitPrice.ColumnEdit = Me.RepositoryItemCalcEdit1
        Me.colUnitPrice.FieldName = "UnitPrice"
        Me.colUnitPrice.Name = "colUnitPrice"
        Me.colUnitPrice.Visible = True
        Me.colUnitPrice.VisibleIndex = 7
        '
        'RepositoryItemCalcEdit1
        '
        Me.RepositoryItemCalcEdit1.AutoHeight = False
        Me.RepositoryItemCalcEdit1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemCalcEdit1.Name = "RepositoryItemCalcEdit1"
        '
        'colDateReceived
        '
        Me.colDateReceived.FieldName = "DateReceived"
        Me.colDateReceived.Name = "colDateReceived"
        Me.colDateReceived.Visible = True
        Me.colDateReceived.VisibleIndex = 8
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.rbSelectAll, Me.rbClearAll, Me.rbReceiveSelected, Me.ckAvgPrice, Me.ckUpdateCosts, Me.ckUpdateInventory, Me.rbClose, Me.lblPONumber})
        Me.RibbonControl1.LargeImages = Me.largeImages
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 11
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemCheckEdit1, Me.RepositoryItemCheckEdit2, Me.RepositoryItemComboBox1, Me.RepositoryItemCheckEdit3})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.False
        Me.RibbonControl1.Size = New System.Drawing.Size(1024, 145)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'rbSelectAll
        '
        Me.rbSelectAll.Caption = "Select All"
        Me.rbSelectAll.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbSelectAll.Id = 1
        Me.rbSelectAll.LargeImageIndex = 1
        Me.rbSelectAll.Name = "rbSelectAll"
        '
        'rbClearAll
        '
        Me.rbClearAll.Caption = "Clear All"
        Me.rbClearAll.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbClearAll.Id = 2
        Me.rbClearAll.LargeImageIndex = 0
        Me.rbClearAll.Name = "rbClearAll"
        '
        'rbReceiveSelected
        '
        Me.rbReceiveSelected.Caption = "Receive Selected"
        Me.rbReceiveSelected.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbReceiveSelected.Id = 3
        Me.rbReceiveSelected.LargeImageIndex = 3
        Me.rbReceiveSelected.Name = "rbReceiveSelected"
        '
        'ckAvgPrice
        '
        Me.ckAvgPrice.Caption = "Average Unit Costs"
        Me.ckAvgPrice.CaptionAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ckAvgPrice.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.ckAvgPrice.Edit = Me.RepositoryItemCheckEdit1
        Me.ckAvgPrice.EditValue = True
        Me.ckAvgPrice.Id = 5
        Me.ckAvgPrice.Name = "ckAvgPrice"
        '
        'RepositoryItemCheckEdit1
        '
        Me.RepositoryItemCheckEdit1.AutoHeight = False
        Me.RepositoryItemCheckEdit1.Caption = "Check"
        Me.RepositoryItemCheckEdit1.Name = "RepositoryItemCheckEdit1"
        '
        'ckUpdateCosts
        '
        Me.ckUpdateCosts.Caption = "Update Unit Costs"
        Me.ckUpdateCosts.CaptionAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ckUpdateCosts.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.ckUpdateCosts.Edit = Me.RepositoryItemCheckEdit2
        Me.ckUpdateCosts.EditValue = True
        Me.ckUpdateCosts.Id = 6
        Me.ckUpdateCosts.Name = "ckUpdateCosts"
        '
        'RepositoryItemCheckEdit2
        '
        Me.RepositoryItemCheckEdit2.AutoHeight = False
        Me.RepositoryItemCheckEdit2.Caption = "Check"
        Me.RepositoryItemCheckEdit2.Name = "RepositoryItemCheckEdit2"
        '
        'ckUpdateInventory
        '
        Me.ckUpdateInventory.Caption = "Update Inventory Levels"
        Me.ckUpdateInventory.CaptionAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.ckUpdateInventory.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.ckUpdateInventory.Edit = Me.RepositoryItemCheckEdit3
        Me.ckUpdateInventory.EditValue = True
        Me.ckUpdateInventory.Id = 8
        Me.ckUpdateInventory.Name = "ckUpdateInventory"
        Me.ckUpdateInventory.Visibility = DevExpress.XtraBars.BarItemVisibility.Never
        '
        'RepositoryItemCheckEdit3
        '
        Me.RepositoryItemCheckEdit3.AutoHeight = False
        Me.RepositoryItemCheckEdit3.Caption = "Check"
        Me.RepositoryItemCheckEdit3.Name = "RepositoryItemCheckEdit3"
        '
        'rbClose
        '
        Me.rbClose.Caption = "Close"
        Me.rbClose.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbClose.Id = 9
        Me.rbClose.LargeImageIndex = 2
        Me.rbClose.Name = "rbClose"
        '
        'lblPONumber
        '
        Me.lblPONumber.Caption = "PONumber"
        Me.lblPONumber.Id = 10
        Me.lblPONumber.Name = "lblPONumber"
        Me.lblPONumber.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "ChecksClearAll32h.png")
        Me.largeImages.Images.SetKeyName(1, "SelectAll32h.png")
        Me.largeImages.Images.SetKeyName(2, "Close2_32h.png")
        Me.largeImages.Images.SetKeyName(3, "Update32h.png")
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgSelection, Me.rgReceive, Me.rgOptions, Me.rgExit})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Batch Receiving"
        '
        'rgSelection
        '
        Me.rgSelection.ItemLinks.Add(Me.rbSelectAll)
        Me.rgSelection.ItemLinks.Add(Me.rbClearAll)
        Me.rgSelection.Name = "rgSelection"
        Me.rgSelection.ShowCaptionButton = False
        Me.rgSelection.Text = "Selection"
        '
        'rgReceive
        '
        Me.rgReceive.ItemLinks.Add(Me.rbReceiveSelected)
        Me.rgReceive.Name = "rgReceive"
        Me.rgReceive.ShowCaptionButton = False
        Me.rgReceive.Text = "Receive"
        '
        'rgOptions
        '
        Me.rgOptions.ItemLinks.Add(Me.ckUpdateCosts)
        Me.rgOptions.ItemLinks.Add(Me.ckAvgPrice)
        Me.rgOptions.ItemLinks.Add(Me.ckUpdateInventory)
        Me.rgOptions.Name = "rgOptions"
        Me.rgOptions.ShowCaptionButton = False
        Me.rgOptions.Text = "Options"
        '
        'rgExit
        '
        Me.rgExit.ItemLinks.Add(Me.rbClose)
        Me.rgExit.Name = "rgExit"
        Me.rgExit.ShowCaptionButton = False
        Me.rgExit.Text = "Exit"
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblPONumber)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 556)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1024, 32)
        '
        'frmBatchReceive
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 588)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmBatchReceive"
        Me.Ribbon = Me.RibbonControl1
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Batch Receive"
        CType(Me.bsPOItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZalroZaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCalcEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemCheckEdit3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bsPOItems As System.Windows.Forms.BindingSource
    Friend WithEvents ZalroZaDataSet As ElleRia.ZalroZaDataSet
    Friend WithEvents taPOItems As ElleRia.ZalroZaDataSetTableAdapters.POItemsTableAdapter
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colItemID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPartID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPartNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQtyReceived As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCompleted As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateReceived As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rgSelection As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemCalcEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCalcEdit
    Friend WithEvents largeImages As System.Windows.Forms.ImageList
    Friend WithEvents rbSelectAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbClearAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbReceiveSelected As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ckAvgPrice As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemCheckEdit1 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents ckUpdateCosts As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemCheckEdit2 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents rgReceive As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgOptions As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents ckUpdateInventory As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemCheckEdit3 As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents rbClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgExit As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents lblPONumber As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
End Class
