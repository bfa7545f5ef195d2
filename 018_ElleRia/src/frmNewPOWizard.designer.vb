<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNewPOWizard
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmNewPOWizard))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrevious = New DevExpress.XtraEditors.SimpleButton()
        Me.TabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.tabRequester = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.dateNeeded = New DevExpress.XtraEditors.DateEdit()
        Me.bsPurchase = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZalroZaDataSet = New ElleRia.ZalroZaDataSet()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.cboPriority = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.btnRequester = New DevExpress.XtraEditors.SimpleButton()
        Me.txtRequester = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.HugeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.tabSupplier = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.btnSelectVendor = New DevExpress.XtraEditors.SimpleButton()
        Me.txtVendor = New DevExpress.XtraEditors.MemoEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tabItems = New DevExpress.XtraTab.XtraTabPage()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnRemovePart = New DevExpress.XtraEditors.SimpleButton()
        Me.MediumImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnAddNonStock = New DevExpress.XtraEditors.SimpleButton()
        Me.btnViewPart = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddPart = New DevExpress.XtraEditors.SimpleButton()
        Me.gridPOItems = New DevExpress.XtraGrid.GridControl()
        Me.bsPOItems = New System.Windows.Forms.BindingSource(Me.components)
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
        Me.taPurchase = New ElleRia.ZalroZaDataSetTableAdapters.PurchaseTableAdapter()
        Me.taPOItems = New ElleRia.ZalroZaDataSetTableAdapters.POItemsTableAdapter()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.tabRequester.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.dateNeeded.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateNeeded.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPurchase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZalroZaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboPriority.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtRequester.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSupplier.SuspendLayout()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtVendor.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabItems.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.gridPOItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsPOItems, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.ImageIndex = 4
        Me.Label14.ImageList = Me.LargeImages
        Me.Label14.Location = New System.Drawing.Point(12, 9)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(271, 29)
        Me.Label14.TabIndex = 17
        Me.Label14.Text = "     Purchasing Wizard"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "nav_left_green32h.png")
        Me.LargeImages.Images.SetKeyName(1, "nav_right_green32h.png")
        Me.LargeImages.Images.SetKeyName(2, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(3, "disk_blue32h.png")
        Me.LargeImages.Images.SetKeyName(4, "brilliant_general_wizard_32h.png")
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 2
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(594, 332)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(97, 37)
        ToolTipTitleItem4.Text = "Cancel"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Closes this Wizard without saving any changes"
        SuperToolTip1.Items.Add(ToolTipTitleItem4)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnCancel.SuperTip = SuperToolTip1
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "Cancel"
        '
        'btnAccept
        '
        Me.btnAccept.Appearance.Options.UseTextOptions = True
        Me.btnAccept.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.btnAccept.ImageIndex = 3
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(260, 333)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(97, 37)
        ToolTipTitleItem6.Text = "Save and Close"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Save changes to the database and closes this Wizard."
        SuperToolTip2.Items.Add(ToolTipTitleItem6)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnAccept.SuperTip = SuperToolTip2
        Me.btnAccept.TabIndex = 15
        Me.btnAccept.Text = "Save and Close"
        '
        'btnNext
        '
        Me.btnNext.ImageIndex = 1
        Me.btnNext.ImageList = Me.LargeImages
        Me.btnNext.Location = New System.Drawing.Point(147, 333)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(97, 37)
        ToolTipTitleItem7.Text = "Move Next"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Selects the next tab."
        SuperToolTip3.Items.Add(ToolTipTitleItem7)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnNext.SuperTip = SuperToolTip3
        Me.btnNext.TabIndex = 14
        Me.btnNext.Text = "Next"
        '
        'btnPrevious
        '
        Me.btnPrevious.ImageIndex = 0
        Me.btnPrevious.ImageList = Me.LargeImages
        Me.btnPrevious.Location = New System.Drawing.Point(44, 333)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(97, 37)
        ToolTipTitleItem8.Text = "Move Previous"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Selects the previous tab."
        SuperToolTip4.Items.Add(ToolTipTitleItem8)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnPrevious.SuperTip = SuperToolTip4
        Me.btnPrevious.TabIndex = 13
        Me.btnPrevious.Text = "Previous"
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(12, 51)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedTabPage = Me.tabRequester
        Me.TabControl.Size = New System.Drawing.Size(718, 270)
        Me.TabControl.TabIndex = 18
        Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabRequester, Me.tabSupplier, Me.tabItems})
        '
        'tabRequester
        '
        Me.tabRequester.Controls.Add(Me.GroupControl2)
        Me.tabRequester.Controls.Add(Me.GroupControl1)
        Me.tabRequester.Controls.Add(Me.Label2)
        Me.tabRequester.Name = "tabRequester"
        Me.tabRequester.Size = New System.Drawing.Size(712, 242)
        Me.tabRequester.Text = "Requester"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.dateNeeded)
        Me.GroupControl2.Controls.Add(Me.Label5)
        Me.GroupControl2.Controls.Add(Me.cboPriority)
        Me.GroupControl2.Controls.Add(Me.Label4)
        Me.GroupControl2.Location = New System.Drawing.Point(197, 121)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(475, 102)
        Me.GroupControl2.TabIndex = 10
        Me.GroupControl2.Text = "Delivery Requirements"
        '
        'dateNeeded
        '
        Me.dateNeeded.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsPurchase, "DateRequired", True))
        Me.dateNeeded.EditValue = Nothing
        Me.dateNeeded.Location = New System.Drawing.Point(225, 67)
        Me.dateNeeded.Name = "dateNeeded"
        Me.dateNeeded.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateNeeded.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateNeeded.Size = New System.Drawing.Size(100, 20)
        Me.dateNeeded.TabIndex = 4
        '
        'bsPurchase
        '
        Me.bsPurchase.DataMember = "Purchase"
        Me.bsPurchase.DataSource = Me.ZalroZaDataSet
        '
        'ZalroZaDataSet
        '
        Me.ZalroZaDataSet.DataSetName = "ZalroZaDataSet"
        Me.ZalroZaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(126, 70)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(74, 13)
        Me.Label5.TabIndex = 3
        Me.Label5.Text = "Date Needed:"
        '
        'cboPriority
        '
        Me.cboPriority.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsPurchase, "Priority", True))
        Me.cboPriority.Location = New System.Drawing.Point(225, 33)
        Me.cboPriority.Name = "cboPriority"
        Me.cboPriority.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboPriority.Properties.Items.AddRange(New Object() {"Urgent", "High", "Normal", "Low"})
        Me.cboPriority.Size = New System.Drawing.Size(100, 20)
        Me.cboPriority.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(126, 36)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(45, 13)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "Priority:"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.btnRequester)
        Me.GroupControl1.Controls.Add(Me.txtRequester)
        Me.GroupControl1.Controls.Add(Me.Label3)
        Me.GroupControl1.Location = New System.Drawing.Point(197, 28)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(477, 77)
        Me.GroupControl1.TabIndex = 9
        Me.GroupControl1.Text = "Originator"
        '
        'btnRequester
        '
        Me.btnRequester.Location = New System.Drawing.Point(352, 36)
        Me.btnRequester.Name = "btnRequester"
        Me.btnRequester.Size = New System.Drawing.Size(85, 21)
        Me.btnRequester.TabIndex = 2
        Me.btnRequester.Text = "Select"
        '
        'txtRequester
        '
        Me.txtRequester.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsPurchase, "RequesterID", True))
        Me.txtRequester.Location = New System.Drawing.Point(158, 38)
        Me.txtRequester.Name = "txtRequester"
        Me.txtRequester.Properties.ReadOnly = True
        Me.txtRequester.Size = New System.Drawing.Size(167, 20)
        Me.txtRequester.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(33, 38)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(87, 13)
        Me.Label3.TabIndex = 0
        Me.Label3.Text = "Employee Name:"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label2.ImageIndex = 1
        Me.Label2.ImageList = Me.HugeImages
        Me.Label2.Location = New System.Drawing.Point(3, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(122, 179)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "Requester"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'HugeImages
        '
        Me.HugeImages.ImageStream = CType(resources.GetObject("HugeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.HugeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.HugeImages.Images.SetKeyName(0, "Purchase_Parts_128.png")
        Me.HugeImages.Images.SetKeyName(1, "Purchase_Requester_128.png")
        Me.HugeImages.Images.SetKeyName(2, "Purchase_Supplier_128.png")
        '
        'tabSupplier
        '
        Me.tabSupplier.Controls.Add(Me.GroupControl3)
        Me.tabSupplier.Controls.Add(Me.Label1)
        Me.tabSupplier.Name = "tabSupplier"
        Me.tabSupplier.Size = New System.Drawing.Size(712, 242)
        Me.tabSupplier.Text = "Supplier"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.btnSelectVendor)
        Me.GroupControl3.Controls.Add(Me.txtVendor)
        Me.GroupControl3.Location = New System.Drawing.Point(179, 36)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(498, 171)
        Me.GroupControl3.TabIndex = 7
        Me.GroupControl3.Text = "Suggested Vendor"
        '
        'btnSelectVendor
        '
        Me.btnSelectVendor.Location = New System.Drawing.Point(338, 74)
        Me.btnSelectVendor.Name = "btnSelectVendor"
        Me.btnSelectVendor.Size = New System.Drawing.Size(102, 23)
        Me.btnSelectVendor.TabIndex = 1
        Me.btnSelectVendor.Text = "Select"
        '
        'txtVendor
        '
        Me.txtVendor.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsPurchase, "VendorID", True))
        Me.txtVendor.Location = New System.Drawing.Point(78, 40)
        Me.txtVendor.Name = "txtVendor"
        Me.txtVendor.Properties.ReadOnly = True
        Me.txtVendor.Size = New System.Drawing.Size(197, 104)
        Me.txtVendor.TabIndex = 0
        Me.txtVendor.UseOptimizedRendering = True
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label1.ImageIndex = 2
        Me.Label1.ImageList = Me.HugeImages
        Me.Label1.Location = New System.Drawing.Point(3, 18)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(122, 179)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Suggested Supplier"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'tabItems
        '
        Me.tabItems.Controls.Add(Me.Label13)
        Me.tabItems.Controls.Add(Me.PanelControl1)
        Me.tabItems.Name = "tabItems"
        Me.tabItems.Size = New System.Drawing.Size(712, 242)
        Me.tabItems.Text = "Items"
        '
        'Label13
        '
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label13.ImageIndex = 0
        Me.Label13.ImageList = Me.HugeImages
        Me.Label13.Location = New System.Drawing.Point(3, 18)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(122, 179)
        Me.Label13.TabIndex = 7
        Me.Label13.Text = "Purchase Items"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnRemovePart)
        Me.PanelControl1.Controls.Add(Me.btnAddNonStock)
        Me.PanelControl1.Controls.Add(Me.btnViewPart)
        Me.PanelControl1.Controls.Add(Me.btnAddPart)
        Me.PanelControl1.Controls.Add(Me.gridPOItems)
        Me.PanelControl1.Location = New System.Drawing.Point(131, 10)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(576, 220)
        Me.PanelControl1.TabIndex = 6
        '
        'btnRemovePart
        '
        Me.btnRemovePart.ImageIndex = 2
        Me.btnRemovePart.ImageList = Me.MediumImages
        Me.btnRemovePart.Location = New System.Drawing.Point(372, 178)
        Me.btnRemovePart.Name = "btnRemovePart"
        Me.btnRemovePart.Size = New System.Drawing.Size(116, 30)
        Me.btnRemovePart.TabIndex = 62
        Me.btnRemovePart.Text = "Remove Part"
        '
        'MediumImages
        '
        Me.MediumImages.ImageStream = CType(resources.GetObject("MediumImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.MediumImages.TransparentColor = System.Drawing.Color.Transparent
        Me.MediumImages.Images.SetKeyName(0, "Add_NonStock24.png")
        Me.MediumImages.Images.SetKeyName(1, "PartAdd24.png")
        Me.MediumImages.Images.SetKeyName(2, "PartRemove24.png")
        Me.MediumImages.Images.SetKeyName(3, "PartView24.png")
        '
        'btnAddNonStock
        '
        Me.btnAddNonStock.ImageIndex = 0
        Me.btnAddNonStock.ImageList = Me.MediumImages
        Me.btnAddNonStock.Location = New System.Drawing.Point(250, 178)
        Me.btnAddNonStock.Name = "btnAddNonStock"
        Me.btnAddNonStock.Size = New System.Drawing.Size(116, 30)
        Me.btnAddNonStock.TabIndex = 61
        Me.btnAddNonStock.Text = "Add Non-Stock"
        '
        'btnViewPart
        '
        Me.btnViewPart.ImageIndex = 3
        Me.btnViewPart.ImageList = Me.MediumImages
        Me.btnViewPart.Location = New System.Drawing.Point(128, 178)
        Me.btnViewPart.Name = "btnViewPart"
        Me.btnViewPart.Size = New System.Drawing.Size(116, 30)
        Me.btnViewPart.TabIndex = 60
        Me.btnViewPart.Text = "View Part"
        '
        'btnAddPart
        '
        Me.btnAddPart.ImageIndex = 1
        Me.btnAddPart.ImageList = Me.MediumImages
        Me.btnAddPart.Location = New System.Drawing.Point(6, 178)
        Me.btnAddPart.Name = "btnAddPart"
        Me.btnAddPart.Size = New System.Drawing.Size(116, 30)
        Me.btnAddPart.TabIndex = 59
        Me.btnAddPart.Text = "Add Part"
        '
        'gridPOItems
        '
        Me.gridPOItems.DataSource = Me.bsPOItems
        Me.gridPOItems.Location = New System.Drawing.Point(6, 5)
        Me.gridPOItems.MainView = Me.GridView1
        Me.gridPOItems.Name = "gridPOItems"
        Me.gridPOItems.Size = New System.Drawing.Size(565, 167)
        Me.gridPOItems.TabIndex = 58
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
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        Me.colAccount.Visible = True
        Me.colAccount.VisibleIndex = 5
        Me.colAccount.Width = 81
        '
        'colQty
        '
        Me.colQty.FieldName = "Qty"
        Me.colQty.Name = "colQty"
        Me.colQty.Visible = True
        Me.colQty.VisibleIndex = 0
        Me.colQty.Width = 43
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
        Me.colUnitPrice.FieldName = "UnitPrice"
        Me.colUnitPrice.Name = "colUnitPrice"
        Me.colUnitPrice.Visible = True
        Me.colUnitPrice.VisibleIndex = 4
        Me.colUnitPrice.Width = 70
        '
        'taPurchase
        '
        Me.taPurchase.ClearBeforeFill = True
        '
        'taPOItems
        '
        Me.taPOItems.ClearBeforeFill = True
        '
        'frmNewPOWizard
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(742, 381)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrevious)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNewPOWizard"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Purchasing Wizard"
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.tabRequester.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.dateNeeded.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateNeeded.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPurchase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZalroZaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboPriority.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.txtRequester.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSupplier.ResumeLayout(False)
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.txtVendor.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabItems.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        CType(Me.gridPOItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsPOItems, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrevious As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabRequester As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabSupplier As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabItems As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents MediumImages As System.Windows.Forms.ImageList
    Friend WithEvents HugeImages As System.Windows.Forms.ImageList
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnRemovePart As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAddNonStock As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnViewPart As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAddPart As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents gridPOItems As DevExpress.XtraGrid.GridControl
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
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dateNeeded As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboPriority As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents btnRequester As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtRequester As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnSelectVendor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtVendor As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents bsPurchase As System.Windows.Forms.BindingSource
    Friend WithEvents ZalroZaDataSet As Global.ElleRia.ZalroZaDataSet
    Friend WithEvents taPurchase As ElleRia.ZalroZaDataSetTableAdapters.PurchaseTableAdapter
    Friend WithEvents bsPOItems As System.Windows.Forms.BindingSource
    Friend WithEvents taPOItems As ElleRia.ZalroZaDataSetTableAdapters.POItemsTableAdapter
End Class
