<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmInventoryLook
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmInventoryLook))
        Me.TreeList1 = New DevExpress.XtraTreeList.TreeList()
        Me.bsInventory = New System.Windows.Forms.BindingSource(Me.components)
        Me.MCMainDataSet = New LanbeRex.MCMainDataSet()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ckViewPartGroups = New DevExpress.XtraEditors.CheckEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUniqueID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colManufacturer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPartNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPicture = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStorageLocation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassification = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEquipmentName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEquipmentID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUses = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpecs = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInStockQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colItemUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaxLevel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMinLevel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReorderQty = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOnOrder = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDiscontinue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSellPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitPrice = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendorID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBarcode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBarcodeText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLastActivity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLastPurchase = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colActivityType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTemp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.taInventory = New LanbeRex.MCMainDataSetTableAdapters.InventoryTableAdapter()
        Me.components.Add(Me.taInventory)
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator()
        CType(Me.TreeList1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckViewPartGroups.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TreeList1
        '
        Me.TreeList1.Location = New System.Drawing.Point(25, 46)
        Me.TreeList1.Name = "TreeList1"
        Me.TreeList1.OptionsBehavior.Editable = False
        Me.TreeList1.OptionsLayout.AddNewColumns = False
        Me.TreeList1.Size = New System.Drawing.Size(585, 337)
        Me.TreeList1.TabIndex = 0
        '
        'bsInventory
        '
        Me.bsInventory.DataMember = "Inventory"
        Me.bsInventory.DataSource = Me.MCMainDataSet
        '
        'MCMainDataSet
        '
        Me.MCMainDataSet.DataSetName = "MCMainDataSet"
        Me.MCMainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "Parts_Lookup_32h.png")
        Me.LargeImages.Images.SetKeyName(3, "Bearing_Bottle_32h.png")
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(511, 389)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(99, 32)
        Me.btnCancel.TabIndex = 41
        Me.btnCancel.Text = "Cancel"
        '
        'btnAccept
        '
        Me.btnAccept.ImageIndex = 1
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(396, 389)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(99, 32)
        Me.btnAccept.TabIndex = 40
        Me.btnAccept.Text = "Select"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.ImageIndex = 2
        Me.Label1.ImageList = Me.LargeImages
        Me.Label1.Location = New System.Drawing.Point(20, 9)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(294, 29)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "      Parts and Inventory"
        '
        'ckViewPartGroups
        '
        Me.ckViewPartGroups.Location = New System.Drawing.Point(450, 13)
        Me.ckViewPartGroups.Name = "ckViewPartGroups"
        Me.ckViewPartGroups.Properties.Caption = "View by Part Groups"
        Me.ckViewPartGroups.Size = New System.Drawing.Size(142, 19)
        Me.ckViewPartGroups.TabIndex = 42
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.bsInventory
        Me.GridControl1.Location = New System.Drawing.Point(-12, 46)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(585, 337)
        Me.GridControl1.TabIndex = 43
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID, Me.colReference, Me.colDescription, Me.colManufacturer, Me.colPartNo, Me.colPicture, Me.colLocation, Me.colStorageLocation, Me.colClassification, Me.colEquipmentName, Me.colEquipmentID, Me.colUses, Me.colSpecs, Me.colNotes, Me.colInStockQty, Me.colItemUnit, Me.colMaxLevel, Me.colMinLevel, Me.colReorderQty, Me.colOnOrder, Me.colDiscontinue, Me.colSellPrice, Me.colUnitPrice, Me.colUnitType, Me.colAccount, Me.colVendor, Me.colVendorID, Me.colBarcode, Me.colBarcodeText, Me.colLastActivity, Me.colLastPurchase, Me.colActivityType, Me.colUser1, Me.colUser2, Me.colUser3, Me.colUser4, Me.colUser5, Me.colUser6, Me.colUser7, Me.colUser8, Me.colTemp})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colUniqueID
        '
        Me.colUniqueID.FieldName = "UniqueID"
        Me.colUniqueID.Name = "colUniqueID"
        '
        'colReference
        '
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.Visible = True
        Me.colReference.VisibleIndex = 1
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 0
        '
        'colManufacturer
        '
        Me.colManufacturer.FieldName = "Manufacturer"
        Me.colManufacturer.Name = "colManufacturer"
        Me.colManufacturer.Visible = True
        Me.colManufacturer.VisibleIndex = 3
        '
        'colPartNo
        '
        Me.colPartNo.FieldName = "PartNo"
        Me.colPartNo.Name = "colPartNo"
        Me.colPartNo.Visible = True
        Me.colPartNo.VisibleIndex = 2
        '
        'colPicture
        '
        Me.colPicture.FieldName = "Picture"
        Me.colPicture.Name = "colPicture"
        '
        'colLocation
        '
        Me.colLocation.FieldName = "Location"
        Me.colLocation.Name = "colLocation"
        '
        'colStorageLocation
        '
        Me.colStorageLocation.FieldName = "StorageLocation"
        Me.colStorageLocation.Name = "colStorageLocation"
        '
        'colClassification
        '
        Me.colClassification.FieldName = "Classification"
        Me.colClassification.Name = "colClassification"
        '
        'colEquipmentName
        '
        Me.colEquipmentName.FieldName = "EquipmentName"
        Me.colEquipmentName.Name = "colEquipmentName"
        '
        'colEquipmentID
        '
        Me.colEquipmentID.FieldName = "EquipmentID"
        Me.colEquipmentID.Name = "colEquipmentID"
        '
        'colUses
        '
        Me.colUses.FieldName = "Uses"
        Me.colUses.Name = "colUses"
        '
        'colSpecs
        '
        Me.colSpecs.FieldName = "Specs"
        Me.colSpecs.Name = "colSpecs"
        '
        'colNotes
        '
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        '
        'colInStockQty
        '
        Me.colInStockQty.FieldName = "InStockQty"
        Me.colInStockQty.Name = "colInStockQty"
        '
        'colItemUnit
        '
        Me.colItemUnit.FieldName = "ItemUnit"
        Me.colItemUnit.Name = "colItemUnit"
        '
        'colMaxLevel
        '
        Me.colMaxLevel.FieldName = "MaxLevel"
        Me.colMaxLevel.Name = "colMaxLevel"
        '
        'colMinLevel
        '
        Me.colMinLevel.FieldName = "MinLevel"
        Me.colMinLevel.Name = "colMinLevel"
        '
        'colReorderQty
        '
        Me.colReorderQty.FieldName = "ReorderQty"
        Me.colReorderQty.Name = "colReorderQty"
        '
        'colOnOrder
        '
        Me.colOnOrder.FieldName = "OnOrder"
        Me.colOnOrder.Name = "colOnOrder"
        '
        'colDiscontinue
        '
        Me.colDiscontinue.FieldName = "Discontinue"
        Me.colDiscontinue.Name = "colDiscontinue"
        '
        'colSellPrice
        '
        Me.colSellPrice.FieldName = "SellPrice"
        Me.colSellPrice.Name = "colSellPrice"
        '
        'colUnitPrice
        '
        Me.colUnitPrice.FieldName = "UnitPrice"
        Me.colUnitPrice.Name = "colUnitPrice"
        '
        'colUnitType
        '
        Me.colUnitType.FieldName = "UnitType"
        Me.colUnitType.Name = "colUnitType"
        '
        'colAccount
        '
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        '
        'colVendor
        '
        Me.colVendor.FieldName = "Vendor"
        Me.colVendor.Name = "colVendor"
        '
        'colVendorID
        '
        Me.colVendorID.FieldName = "VendorID"
        Me.colVendorID.Name = "colVendorID"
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
        'colLastActivity
        '
        Me.colLastActivity.FieldName = "LastActivity"
        Me.colLastActivity.Name = "colLastActivity"
        '
        'colLastPurchase
        '
        Me.colLastPurchase.FieldName = "LastPurchase"
        Me.colLastPurchase.Name = "colLastPurchase"
        '
        'colActivityType
        '
        Me.colActivityType.FieldName = "ActivityType"
        Me.colActivityType.Name = "colActivityType"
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
        'colTemp
        '
        Me.colTemp.FieldName = "Temp"
        Me.colTemp.Name = "colTemp"
        '
        'taInventory
        '
        Me.taInventory.ClearBeforeFill = True
        '
        'DataNavigator1
        '
        Me.DataNavigator1.Buttons.Append.Visible = False
        Me.DataNavigator1.Buttons.CancelEdit.Visible = False
        Me.DataNavigator1.Buttons.EndEdit.Visible = False
        Me.DataNavigator1.Buttons.Remove.Visible = False
        Me.DataNavigator1.DataSource = Me.bsInventory
        Me.DataNavigator1.Location = New System.Drawing.Point(25, 390)
        Me.DataNavigator1.Name = "DataNavigator1"
        Me.DataNavigator1.Size = New System.Drawing.Size(172, 24)
        Me.DataNavigator1.TabIndex = 44
        Me.DataNavigator1.Text = "DataNavigator1"
        '
        'frmInventoryLook
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(635, 433)
        Me.Controls.Add(Me.DataNavigator1)
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.ckViewPartGroups)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TreeList1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmInventoryLook"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Locator"
        CType(Me.TreeList1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckViewPartGroups.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TreeList1 As DevExpress.XtraTreeList.TreeList
    Friend WithEvents bsInventory As System.Windows.Forms.BindingSource
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MCMainDataSet As LanbeRex.MCMainDataSet
    Friend WithEvents ckViewPartGroups As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents taInventory As LanbeRex.MCMainDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents colUniqueID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReference As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colManufacturer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPartNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPicture As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLocation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStorageLocation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassification As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEquipmentName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEquipmentID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUses As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpecs As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInStockQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMaxLevel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinLevel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReorderQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOnOrder As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDiscontinue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSellPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendorID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBarcode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBarcodeText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLastActivity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLastPurchase As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colActivityType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTemp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DataNavigator1 As DevExpress.XtraEditors.DataNavigator
End Class
