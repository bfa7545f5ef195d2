<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmBlanketPOs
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmBlanketPOs))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip5 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem6 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem6 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip7 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem7 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem7 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SerializableAppearanceObject1 As DevExpress.Utils.SerializableAppearanceObject = New DevExpress.Utils.SerializableAppearanceObject()
        Dim SuperToolTip8 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem8 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem8 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.TabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.pageBlanketPOs = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.dataBlanketPOs = New DevExpress.XtraEditors.DataNavigator()
        Me.bsBlanketPO = New System.Windows.Forms.BindingSource(Me.components)
        Me.ZalroZaDataSet = New ElleRia.ZalroZaDataSet()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBlanketID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPONum = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateOpen = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateClosed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSupplier = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendorID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAmount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBalance = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRefreshData = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.btnRecalulate = New DevExpress.XtraEditors.SimpleButton()
        Me.cboStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.txtBalance = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.calcAmount = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.btnSelectVendor = New DevExpress.XtraEditors.SimpleButton()
        Me.txtSupplier = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.dateClosed = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.dateOpened = New DevExpress.XtraEditors.DateEdit()
        Me.btnCheckPONum = New DevExpress.XtraEditors.SimpleButton()
        Me.txtPONum = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.tabChildPOs = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.DataNavigator2 = New DevExpress.XtraEditors.DataNavigator()
        Me.bsPurchase = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridControl2 = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUniqueID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateRequired = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDatePromised = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateOrdered = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPONum1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPOPrinted = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReqPrinted = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostTaxes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostFreight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostOther = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsBlanket = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsTaxable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBlanketID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRequesterID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBuyer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassification = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostCenter = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCarrier = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendorReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.gridImages = New System.Windows.Forms.ImageList(Me.components)
        Me.colDocType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colApproval1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colApproval2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colApproval3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvoiceNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUseEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSentEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMailTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendorID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShipTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComments = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTerms = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFOB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReqNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colConfirmation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProject = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPriority = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateCompleted = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnRemoveChildPO = New DevExpress.XtraEditors.SimpleButton()
        Me.btnOpenPO = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddExisting = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddPO = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.txtChildTotal = New DevExpress.XtraEditors.TextEdit()
        Me.txtChildDateCompleted = New DevExpress.XtraEditors.TextEdit()
        Me.txtChildDateOrdered = New DevExpress.XtraEditors.TextEdit()
        Me.txtChildDateCreated = New DevExpress.XtraEditors.TextEdit()
        Me.cboChildStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.txtChildPONum = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.taBlanketPO = New ElleRia.ZalroZaDataSetTableAdapters.BlanketPOTableAdapter()
        Me.taPurchase = New ElleRia.ZalroZaDataSetTableAdapters.PurchaseTableAdapter()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.pageBlanketPOs.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.bsBlanketPO, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ZalroZaDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtBalance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcAmount.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtSupplier.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateClosed.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateClosed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateOpened.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateOpened.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPONum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabChildPOs.SuspendLayout()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.bsPurchase, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtChildTotal.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildDateCompleted.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildDateOrdered.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildDateCreated.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboChildStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtChildPONum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.ImageIndex = 0
        Me.Label1.ImageList = Me.LargeImages
        Me.Label1.Location = New System.Drawing.Point(26, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(347, 29)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "      Blanket Purchase Orders"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "POBlues_Blanket32h.png")
        Me.LargeImages.Images.SetKeyName(1, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "POBlues_Add_32h.png")
        Me.LargeImages.Images.SetKeyName(3, "POBlues_Delete32h.png")
        Me.LargeImages.Images.SetKeyName(4, "POBluesAddExisting32h.png")
        Me.LargeImages.Images.SetKeyName(5, "POBlues_Open32h.png")
        Me.LargeImages.Images.SetKeyName(6, "Refresh_32h.png")
        Me.LargeImages.Images.SetKeyName(7, "Save32h.png")
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(12, 45)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.pageBlanketPOs
        Me.TabControl1.Size = New System.Drawing.Size(817, 509)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.pageBlanketPOs, Me.tabChildPOs})
        '
        'pageBlanketPOs
        '
        Me.pageBlanketPOs.Controls.Add(Me.SplitContainerControl1)
        Me.pageBlanketPOs.Name = "pageBlanketPOs"
        Me.pageBlanketPOs.Size = New System.Drawing.Size(811, 481)
        Me.pageBlanketPOs.Text = "Blanket POs"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.dataBlanketPOs)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.btnSaveChanges)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.btnRefreshData)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GroupControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(811, 481)
        Me.SplitContainerControl1.SplitterPosition = 422
        Me.SplitContainerControl1.TabIndex = 0
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'dataBlanketPOs
        '
        Me.dataBlanketPOs.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.dataBlanketPOs.DataSource = Me.bsBlanketPO
        Me.dataBlanketPOs.Location = New System.Drawing.Point(3, 459)
        Me.dataBlanketPOs.Name = "dataBlanketPOs"
        Me.dataBlanketPOs.Size = New System.Drawing.Size(259, 20)
        Me.dataBlanketPOs.TabIndex = 1
        Me.dataBlanketPOs.Text = "DataNavigator1"
        '
        'bsBlanketPO
        '
        Me.bsBlanketPO.DataMember = "BlanketPO"
        Me.bsBlanketPO.DataSource = Me.ZalroZaDataSet
        '
        'ZalroZaDataSet
        '
        Me.ZalroZaDataSet.DataSetName = "ZalroZaDataSet"
        Me.ZalroZaDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridControl1
        '
        Me.GridControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl1.DataSource = Me.bsBlanketPO
        Me.GridControl1.Location = New System.Drawing.Point(3, 10)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(417, 441)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBlanketID, Me.colPONum, Me.colDateOpen, Me.colDateClosed, Me.colSupplier, Me.colVendorID, Me.colAmount, Me.colBalance, Me.colStatus, Me.colNotes})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        '
        'colBlanketID
        '
        Me.colBlanketID.FieldName = "BlanketID"
        Me.colBlanketID.Name = "colBlanketID"
        Me.colBlanketID.OptionsColumn.AllowEdit = False
        Me.colBlanketID.OptionsColumn.ReadOnly = True
        '
        'colPONum
        '
        Me.colPONum.FieldName = "PONum"
        Me.colPONum.Name = "colPONum"
        Me.colPONum.OptionsColumn.AllowEdit = False
        Me.colPONum.OptionsColumn.ReadOnly = True
        Me.colPONum.Visible = True
        Me.colPONum.VisibleIndex = 0
        '
        'colDateOpen
        '
        Me.colDateOpen.FieldName = "DateOpened"
        Me.colDateOpen.Name = "colDateOpen"
        Me.colDateOpen.OptionsColumn.AllowEdit = False
        Me.colDateOpen.OptionsColumn.ReadOnly = True
        Me.colDateOpen.Visible = True
        Me.colDateOpen.VisibleIndex = 1
        '
        'colDateClosed
        '
        Me.colDateClosed.FieldName = "DateClosed"
        Me.colDateClosed.Name = "colDateClosed"
        Me.colDateClosed.OptionsColumn.AllowEdit = False
        Me.colDateClosed.OptionsColumn.ReadOnly = True
        '
        'colSupplier
        '
        Me.colSupplier.FieldName = "Supplier"
        Me.colSupplier.Name = "colSupplier"
        Me.colSupplier.OptionsColumn.AllowEdit = False
        Me.colSupplier.OptionsColumn.ReadOnly = True
        '
        'colVendorID
        '
        Me.colVendorID.FieldName = "VendorID"
        Me.colVendorID.Name = "colVendorID"
        Me.colVendorID.OptionsColumn.AllowEdit = False
        Me.colVendorID.OptionsColumn.ReadOnly = True
        '
        'colAmount
        '
        Me.colAmount.FieldName = "Amount"
        Me.colAmount.Name = "colAmount"
        Me.colAmount.OptionsColumn.AllowEdit = False
        Me.colAmount.OptionsColumn.ReadOnly = True
        Me.colAmount.Visible = True
        Me.colAmount.VisibleIndex = 2
        '
        'colBalance
        '
        Me.colBalance.FieldName = "Balance"
        Me.colBalance.Name = "colBalance"
        Me.colBalance.OptionsColumn.AllowEdit = False
        Me.colBalance.OptionsColumn.ReadOnly = True
        Me.colBalance.Visible = True
        Me.colBalance.VisibleIndex = 3
        '
        'colStatus
        '
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.OptionsColumn.AllowEdit = False
        Me.colStatus.OptionsColumn.ReadOnly = True
        '
        'colNotes
        '
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        Me.colNotes.OptionsColumn.AllowEdit = False
        Me.colNotes.OptionsColumn.ReadOnly = True
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.ImageIndex = 7
        Me.btnSaveChanges.ImageList = Me.LargeImages
        Me.btnSaveChanges.Location = New System.Drawing.Point(29, 384)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(112, 42)
        Me.btnSaveChanges.TabIndex = 2
        Me.btnSaveChanges.Text = "Save Changes"
        '
        'btnRefreshData
        '
        Me.btnRefreshData.ImageIndex = 6
        Me.btnRefreshData.ImageList = Me.LargeImages
        Me.btnRefreshData.Location = New System.Drawing.Point(253, 384)
        Me.btnRefreshData.Name = "btnRefreshData"
        Me.btnRefreshData.Size = New System.Drawing.Size(112, 42)
        Me.btnRefreshData.TabIndex = 1
        Me.btnRefreshData.Text = "Refresh Data"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.btnRecalulate)
        Me.GroupControl1.Controls.Add(Me.cboStatus)
        Me.GroupControl1.Controls.Add(Me.LabelControl7)
        Me.GroupControl1.Controls.Add(Me.txtBalance)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.calcAmount)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.btnSelectVendor)
        Me.GroupControl1.Controls.Add(Me.txtSupplier)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.dateClosed)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.dateOpened)
        Me.GroupControl1.Controls.Add(Me.btnCheckPONum)
        Me.GroupControl1.Controls.Add(Me.txtPONum)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(29, 10)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(336, 354)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Document Information"
        '
        'btnRecalulate
        '
        Me.btnRecalulate.Location = New System.Drawing.Point(244, 263)
        Me.btnRecalulate.Name = "btnRecalulate"
        Me.btnRecalulate.Size = New System.Drawing.Size(75, 17)
        ToolTipTitleItem1.Text = "Recalulate Balance"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Recalulate the current blanket PO's balance"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnRecalulate.SuperTip = SuperToolTip1
        Me.btnRecalulate.TabIndex = 16
        Me.btnRecalulate.Text = "Recalculate"
        '
        'cboStatus
        '
        Me.cboStatus.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsBlanketPO, "Status", True))
        Me.cboStatus.EditValue = "Open"
        Me.cboStatus.Location = New System.Drawing.Point(127, 300)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStatus.Properties.Items.AddRange(New Object() {"Open", "Closed"})
        Me.cboStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboStatus.Size = New System.Drawing.Size(100, 20)
        Me.cboStatus.TabIndex = 15
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(26, 303)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl7.TabIndex = 14
        Me.LabelControl7.Text = "Status:"
        '
        'txtBalance
        '
        Me.txtBalance.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsBlanketPO, "Balance", True))
        Me.txtBalance.Location = New System.Drawing.Point(127, 260)
        Me.txtBalance.Name = "txtBalance"
        Me.txtBalance.Properties.Appearance.Options.UseTextOptions = True
        Me.txtBalance.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Far
        Me.txtBalance.Properties.ReadOnly = True
        Me.txtBalance.Size = New System.Drawing.Size(100, 20)
        Me.txtBalance.TabIndex = 13
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(26, 263)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(41, 13)
        Me.LabelControl6.TabIndex = 12
        Me.LabelControl6.Text = "Balance:"
        '
        'calcAmount
        '
        Me.calcAmount.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBlanketPO, "Amount", True))
        Me.calcAmount.Location = New System.Drawing.Point(127, 212)
        Me.calcAmount.Name = "calcAmount"
        Me.calcAmount.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcAmount.Size = New System.Drawing.Size(100, 20)
        Me.calcAmount.TabIndex = 11
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(26, 215)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(91, 13)
        Me.LabelControl5.TabIndex = 10
        Me.LabelControl5.Text = "Amount Approved:"
        '
        'btnSelectVendor
        '
        Me.btnSelectVendor.Location = New System.Drawing.Point(244, 189)
        Me.btnSelectVendor.Name = "btnSelectVendor"
        Me.btnSelectVendor.Size = New System.Drawing.Size(75, 17)
        ToolTipTitleItem2.Text = "Select Supplier"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Select a supplier from the contacts database"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnSelectVendor.SuperTip = SuperToolTip2
        Me.btnSelectVendor.TabIndex = 9
        Me.btnSelectVendor.Text = "Select"
        '
        'txtSupplier
        '
        Me.txtSupplier.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsBlanketPO, "Supplier", True))
        Me.txtSupplier.Location = New System.Drawing.Point(127, 163)
        Me.txtSupplier.Name = "txtSupplier"
        Me.txtSupplier.Properties.ReadOnly = True
        Me.txtSupplier.Size = New System.Drawing.Size(192, 20)
        Me.txtSupplier.TabIndex = 8
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(26, 166)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(42, 13)
        Me.LabelControl4.TabIndex = 7
        Me.LabelControl4.Text = "Supplier:"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(26, 126)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(62, 13)
        Me.LabelControl3.TabIndex = 6
        Me.LabelControl3.Text = "Date Closed:"
        '
        'dateClosed
        '
        Me.dateClosed.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBlanketPO, "DateClosed", True))
        Me.dateClosed.EditValue = Nothing
        Me.dateClosed.Location = New System.Drawing.Point(127, 123)
        Me.dateClosed.Name = "dateClosed"
        Me.dateClosed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateClosed.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateClosed.Size = New System.Drawing.Size(100, 20)
        Me.dateClosed.TabIndex = 5
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(26, 87)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "Date Opened:"
        '
        'dateOpened
        '
        Me.dateOpened.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBlanketPO, "DateOpened", True))
        Me.dateOpened.EditValue = Nothing
        Me.dateOpened.Location = New System.Drawing.Point(127, 84)
        Me.dateOpened.Name = "dateOpened"
        Me.dateOpened.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateOpened.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateOpened.Size = New System.Drawing.Size(100, 20)
        Me.dateOpened.TabIndex = 3
        '
        'btnCheckPONum
        '
        Me.btnCheckPONum.Location = New System.Drawing.Point(244, 48)
        Me.btnCheckPONum.Name = "btnCheckPONum"
        Me.btnCheckPONum.Size = New System.Drawing.Size(75, 17)
        ToolTipTitleItem3.Text = "Check PO Number"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Check to see if the supplied PO ID is unique"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnCheckPONum.SuperTip = SuperToolTip3
        Me.btnCheckPONum.TabIndex = 2
        Me.btnCheckPONum.Text = "Check"
        '
        'txtPONum
        '
        Me.txtPONum.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsBlanketPO, "PONum", True))
        Me.txtPONum.Location = New System.Drawing.Point(127, 45)
        Me.txtPONum.Name = "txtPONum"
        Me.txtPONum.Size = New System.Drawing.Size(100, 20)
        Me.txtPONum.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(26, 48)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(58, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "PO Number:"
        '
        'tabChildPOs
        '
        Me.tabChildPOs.Controls.Add(Me.SplitContainerControl2)
        Me.tabChildPOs.Name = "tabChildPOs"
        Me.tabChildPOs.Size = New System.Drawing.Size(811, 481)
        Me.tabChildPOs.Text = "Child Documents"
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.DataNavigator2)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.GridControl2)
        Me.SplitContainerControl2.Panel1.Text = "Panel1"
        '
        'SplitContainerControl2.Panel2
        '
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.btnRemoveChildPO)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.btnOpenPO)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.btnAddExisting)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.btnAddPO)
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.GroupControl2)
        Me.SplitContainerControl2.Panel2.Text = "Panel2"
        Me.SplitContainerControl2.Size = New System.Drawing.Size(811, 481)
        Me.SplitContainerControl2.SplitterPosition = 407
        Me.SplitContainerControl2.TabIndex = 0
        Me.SplitContainerControl2.Text = "SplitContainerControl2"
        '
        'DataNavigator2
        '
        Me.DataNavigator2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataNavigator2.Buttons.Append.Visible = False
        Me.DataNavigator2.Buttons.CancelEdit.Visible = False
        Me.DataNavigator2.Buttons.EndEdit.Visible = False
        Me.DataNavigator2.Buttons.Remove.Visible = False
        Me.DataNavigator2.DataSource = Me.bsPurchase
        Me.DataNavigator2.Location = New System.Drawing.Point(3, 455)
        Me.DataNavigator2.Name = "DataNavigator2"
        Me.DataNavigator2.ShowToolTips = True
        Me.DataNavigator2.Size = New System.Drawing.Size(246, 20)
        Me.DataNavigator2.TabIndex = 1
        Me.DataNavigator2.Text = "DataNavigator2"
        '
        'bsPurchase
        '
        Me.bsPurchase.DataMember = "Purchase"
        Me.bsPurchase.DataSource = Me.ZalroZaDataSet
        '
        'GridControl2
        '
        Me.GridControl2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.GridControl2.DataSource = Me.bsPurchase
        Me.GridControl2.Location = New System.Drawing.Point(-1, 8)
        Me.GridControl2.MainView = Me.GridView2
        Me.GridControl2.Name = "GridControl2"
        Me.GridControl2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBox1})
        Me.GridControl2.Size = New System.Drawing.Size(401, 439)
        Me.GridControl2.TabIndex = 0
        Me.GridControl2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID, Me.colDate, Me.colDateRequired, Me.colDatePromised, Me.colDateOrdered, Me.colPONum1, Me.colPOPrinted, Me.colReqPrinted, Me.colCostTaxes, Me.colCostFreight, Me.colCostOther, Me.colCostTotal, Me.colIsBlanket, Me.colIsTaxable, Me.colBlanketID1, Me.colRequesterID, Me.colBuyer, Me.colClassification, Me.colCostCenter, Me.colCarrier, Me.colVendorReference, Me.colStatus1, Me.colDocType, Me.colApproval1, Me.colApproval2, Me.colApproval3, Me.colInvoiceNo, Me.colUseEmail, Me.colSentEmail, Me.colMailTo, Me.colVendorID1, Me.colShipTo, Me.colNotes1, Me.colComments, Me.colTerms, Me.colFOB, Me.colUser1, Me.colUser2, Me.colUser3, Me.colUser4, Me.colReqNotes, Me.colConfirmation, Me.colProject, Me.colPriority, Me.colDateCompleted})
        Me.GridView2.GridControl = Me.GridControl2
        Me.GridView2.Images = Me.gridImages
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsView.ShowAutoFilterRow = True
        '
        'colUniqueID
        '
        Me.colUniqueID.FieldName = "UniqueID"
        Me.colUniqueID.Name = "colUniqueID"
        Me.colUniqueID.OptionsColumn.AllowEdit = False
        Me.colUniqueID.OptionsColumn.ReadOnly = True
        '
        'colDate
        '
        Me.colDate.FieldName = "Date"
        Me.colDate.Name = "colDate"
        Me.colDate.OptionsColumn.AllowEdit = False
        Me.colDate.OptionsColumn.ReadOnly = True
        '
        'colDateRequired
        '
        Me.colDateRequired.FieldName = "DateRequired"
        Me.colDateRequired.Name = "colDateRequired"
        Me.colDateRequired.OptionsColumn.AllowEdit = False
        Me.colDateRequired.OptionsColumn.ReadOnly = True
        '
        'colDatePromised
        '
        Me.colDatePromised.FieldName = "DatePromised"
        Me.colDatePromised.Name = "colDatePromised"
        Me.colDatePromised.OptionsColumn.AllowEdit = False
        Me.colDatePromised.OptionsColumn.ReadOnly = True
        '
        'colDateOrdered
        '
        Me.colDateOrdered.FieldName = "DateOrdered"
        Me.colDateOrdered.Name = "colDateOrdered"
        Me.colDateOrdered.OptionsColumn.AllowEdit = False
        Me.colDateOrdered.OptionsColumn.ReadOnly = True
        Me.colDateOrdered.Visible = True
        Me.colDateOrdered.VisibleIndex = 1
        Me.colDateOrdered.Width = 442
        '
        'colPONum1
        '
        Me.colPONum1.FieldName = "PONum"
        Me.colPONum1.Name = "colPONum1"
        Me.colPONum1.OptionsColumn.AllowEdit = False
        Me.colPONum1.OptionsColumn.ReadOnly = True
        Me.colPONum1.Visible = True
        Me.colPONum1.VisibleIndex = 2
        Me.colPONum1.Width = 572
        '
        'colPOPrinted
        '
        Me.colPOPrinted.FieldName = "POPrinted"
        Me.colPOPrinted.Name = "colPOPrinted"
        Me.colPOPrinted.OptionsColumn.AllowEdit = False
        Me.colPOPrinted.OptionsColumn.ReadOnly = True
        '
        'colReqPrinted
        '
        Me.colReqPrinted.FieldName = "ReqPrinted"
        Me.colReqPrinted.Name = "colReqPrinted"
        Me.colReqPrinted.OptionsColumn.AllowEdit = False
        Me.colReqPrinted.OptionsColumn.ReadOnly = True
        '
        'colCostTaxes
        '
        Me.colCostTaxes.FieldName = "CostTaxes"
        Me.colCostTaxes.Name = "colCostTaxes"
        Me.colCostTaxes.OptionsColumn.AllowEdit = False
        Me.colCostTaxes.OptionsColumn.ReadOnly = True
        '
        'colCostFreight
        '
        Me.colCostFreight.FieldName = "CostFreight"
        Me.colCostFreight.Name = "colCostFreight"
        Me.colCostFreight.OptionsColumn.AllowEdit = False
        Me.colCostFreight.OptionsColumn.ReadOnly = True
        '
        'colCostOther
        '
        Me.colCostOther.FieldName = "CostOther"
        Me.colCostOther.Name = "colCostOther"
        Me.colCostOther.OptionsColumn.AllowEdit = False
        Me.colCostOther.OptionsColumn.ReadOnly = True
        '
        'colCostTotal
        '
        Me.colCostTotal.FieldName = "CostTotal"
        Me.colCostTotal.Name = "colCostTotal"
        Me.colCostTotal.OptionsColumn.AllowEdit = False
        Me.colCostTotal.OptionsColumn.ReadOnly = True
        Me.colCostTotal.Visible = True
        Me.colCostTotal.VisibleIndex = 3
        Me.colCostTotal.Width = 404
        '
        'colIsBlanket
        '
        Me.colIsBlanket.FieldName = "IsBlanket"
        Me.colIsBlanket.Name = "colIsBlanket"
        Me.colIsBlanket.OptionsColumn.AllowEdit = False
        Me.colIsBlanket.OptionsColumn.ReadOnly = True
        '
        'colIsTaxable
        '
        Me.colIsTaxable.FieldName = "IsTaxable"
        Me.colIsTaxable.Name = "colIsTaxable"
        Me.colIsTaxable.OptionsColumn.AllowEdit = False
        Me.colIsTaxable.OptionsColumn.ReadOnly = True
        '
        'colBlanketID1
        '
        Me.colBlanketID1.FieldName = "BlanketID"
        Me.colBlanketID1.Name = "colBlanketID1"
        Me.colBlanketID1.OptionsColumn.AllowEdit = False
        Me.colBlanketID1.OptionsColumn.ReadOnly = True
        '
        'colRequesterID
        '
        Me.colRequesterID.FieldName = "RequesterID"
        Me.colRequesterID.Name = "colRequesterID"
        Me.colRequesterID.OptionsColumn.AllowEdit = False
        Me.colRequesterID.OptionsColumn.ReadOnly = True
        '
        'colBuyer
        '
        Me.colBuyer.FieldName = "Buyer"
        Me.colBuyer.Name = "colBuyer"
        Me.colBuyer.OptionsColumn.AllowEdit = False
        Me.colBuyer.OptionsColumn.ReadOnly = True
        '
        'colClassification
        '
        Me.colClassification.FieldName = "Classification"
        Me.colClassification.Name = "colClassification"
        Me.colClassification.OptionsColumn.AllowEdit = False
        Me.colClassification.OptionsColumn.ReadOnly = True
        '
        'colCostCenter
        '
        Me.colCostCenter.FieldName = "CostCenter"
        Me.colCostCenter.Name = "colCostCenter"
        Me.colCostCenter.OptionsColumn.AllowEdit = False
        Me.colCostCenter.OptionsColumn.ReadOnly = True
        '
        'colCarrier
        '
        Me.colCarrier.FieldName = "Carrier"
        Me.colCarrier.Name = "colCarrier"
        Me.colCarrier.OptionsColumn.AllowEdit = False
        Me.colCarrier.OptionsColumn.ReadOnly = True
        '
        'colVendorReference
        '
        Me.colVendorReference.FieldName = "VendorReference"
        Me.colVendorReference.Name = "colVendorReference"
        Me.colVendorReference.OptionsColumn.AllowEdit = False
        Me.colVendorReference.OptionsColumn.ReadOnly = True
        '
        'colStatus1
        '
        Me.colStatus1.ColumnEdit = Me.RepositoryItemImageComboBox1
        Me.colStatus1.FieldName = "Status"
        Me.colStatus1.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.colStatus1.Name = "colStatus1"
        Me.colStatus1.OptionsColumn.AllowEdit = False
        Me.colStatus1.OptionsColumn.ReadOnly = True
        Me.colStatus1.Visible = True
        Me.colStatus1.VisibleIndex = 0
        Me.colStatus1.Width = 211
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.RepositoryItemImageComboBox1.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("On Hold", CType(0, Object), 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Waiting Approval", CType(1, Object), 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("On Order", CType(2, Object), 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Completed", CType(3, Object), 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Canceled", CType(4, Object), 4)})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        Me.RepositoryItemImageComboBox1.SmallImages = Me.gridImages
        '
        'gridImages
        '
        Me.gridImages.ImageStream = CType(resources.GetObject("gridImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.gridImages.TransparentColor = System.Drawing.Color.Transparent
        Me.gridImages.Images.SetKeyName(0, "Pause16h.png")
        Me.gridImages.Images.SetKeyName(1, "Signature16h.png")
        Me.gridImages.Images.SetKeyName(2, "Start2_16h.png")
        Me.gridImages.Images.SetKeyName(3, "Start flag 16h.png")
        Me.gridImages.Images.SetKeyName(4, "Cancel2_16h.png")
        '
        'colDocType
        '
        Me.colDocType.FieldName = "DocType"
        Me.colDocType.Name = "colDocType"
        Me.colDocType.OptionsColumn.AllowEdit = False
        Me.colDocType.OptionsColumn.ReadOnly = True
        '
        'colApproval1
        '
        Me.colApproval1.FieldName = "Approval1"
        Me.colApproval1.Name = "colApproval1"
        Me.colApproval1.OptionsColumn.AllowEdit = False
        Me.colApproval1.OptionsColumn.ReadOnly = True
        '
        'colApproval2
        '
        Me.colApproval2.FieldName = "Approval2"
        Me.colApproval2.Name = "colApproval2"
        Me.colApproval2.OptionsColumn.AllowEdit = False
        Me.colApproval2.OptionsColumn.ReadOnly = True
        '
        'colApproval3
        '
        Me.colApproval3.FieldName = "Approval3"
        Me.colApproval3.Name = "colApproval3"
        Me.colApproval3.OptionsColumn.AllowEdit = False
        Me.colApproval3.OptionsColumn.ReadOnly = True
        '
        'colInvoiceNo
        '
        Me.colInvoiceNo.FieldName = "InvoiceNo"
        Me.colInvoiceNo.Name = "colInvoiceNo"
        Me.colInvoiceNo.OptionsColumn.AllowEdit = False
        Me.colInvoiceNo.OptionsColumn.ReadOnly = True
        '
        'colUseEmail
        '
        Me.colUseEmail.FieldName = "UseEmail"
        Me.colUseEmail.Name = "colUseEmail"
        Me.colUseEmail.OptionsColumn.AllowEdit = False
        Me.colUseEmail.OptionsColumn.ReadOnly = True
        '
        'colSentEmail
        '
        Me.colSentEmail.FieldName = "SentEmail"
        Me.colSentEmail.Name = "colSentEmail"
        Me.colSentEmail.OptionsColumn.AllowEdit = False
        Me.colSentEmail.OptionsColumn.ReadOnly = True
        '
        'colMailTo
        '
        Me.colMailTo.FieldName = "MailTo"
        Me.colMailTo.Name = "colMailTo"
        Me.colMailTo.OptionsColumn.AllowEdit = False
        Me.colMailTo.OptionsColumn.ReadOnly = True
        '
        'colVendorID1
        '
        Me.colVendorID1.FieldName = "VendorID"
        Me.colVendorID1.Name = "colVendorID1"
        Me.colVendorID1.OptionsColumn.AllowEdit = False
        Me.colVendorID1.OptionsColumn.ReadOnly = True
        '
        'colShipTo
        '
        Me.colShipTo.FieldName = "ShipTo"
        Me.colShipTo.Name = "colShipTo"
        Me.colShipTo.OptionsColumn.AllowEdit = False
        Me.colShipTo.OptionsColumn.ReadOnly = True
        '
        'colNotes1
        '
        Me.colNotes1.FieldName = "Notes"
        Me.colNotes1.Name = "colNotes1"
        Me.colNotes1.OptionsColumn.AllowEdit = False
        Me.colNotes1.OptionsColumn.ReadOnly = True
        '
        'colComments
        '
        Me.colComments.FieldName = "Comments"
        Me.colComments.Name = "colComments"
        Me.colComments.OptionsColumn.AllowEdit = False
        Me.colComments.OptionsColumn.ReadOnly = True
        '
        'colTerms
        '
        Me.colTerms.FieldName = "Terms"
        Me.colTerms.Name = "colTerms"
        Me.colTerms.OptionsColumn.AllowEdit = False
        Me.colTerms.OptionsColumn.ReadOnly = True
        '
        'colFOB
        '
        Me.colFOB.FieldName = "FOB"
        Me.colFOB.Name = "colFOB"
        Me.colFOB.OptionsColumn.AllowEdit = False
        Me.colFOB.OptionsColumn.ReadOnly = True
        '
        'colUser1
        '
        Me.colUser1.FieldName = "User1"
        Me.colUser1.Name = "colUser1"
        Me.colUser1.OptionsColumn.AllowEdit = False
        Me.colUser1.OptionsColumn.ReadOnly = True
        '
        'colUser2
        '
        Me.colUser2.FieldName = "User2"
        Me.colUser2.Name = "colUser2"
        Me.colUser2.OptionsColumn.AllowEdit = False
        Me.colUser2.OptionsColumn.ReadOnly = True
        '
        'colUser3
        '
        Me.colUser3.FieldName = "User3"
        Me.colUser3.Name = "colUser3"
        Me.colUser3.OptionsColumn.AllowEdit = False
        Me.colUser3.OptionsColumn.ReadOnly = True
        '
        'colUser4
        '
        Me.colUser4.FieldName = "User4"
        Me.colUser4.Name = "colUser4"
        Me.colUser4.OptionsColumn.AllowEdit = False
        Me.colUser4.OptionsColumn.ReadOnly = True
        '
        'colReqNotes
        '
        Me.colReqNotes.FieldName = "ReqNotes"
        Me.colReqNotes.Name = "colReqNotes"
        Me.colReqNotes.OptionsColumn.AllowEdit = False
        Me.colReqNotes.OptionsColumn.ReadOnly = True
        '
        'colConfirmation
        '
        Me.colConfirmation.FieldName = "Confirmation"
        Me.colConfirmation.Name = "colConfirmation"
        Me.colConfirmation.OptionsColumn.AllowEdit = False
        Me.colConfirmation.OptionsColumn.ReadOnly = True
        '
        'colProject
        '
        Me.colProject.FieldName = "Project"
        Me.colProject.Name = "colProject"
        Me.colProject.OptionsColumn.AllowEdit = False
        Me.colProject.OptionsColumn.ReadOnly = True
        '
        'colPriority
        '
        Me.colPriority.FieldName = "Priority"
        Me.colPriority.Name = "colPriority"
        Me.colPriority.OptionsColumn.AllowEdit = False
        Me.colPriority.OptionsColumn.ReadOnly = True
        '
        'colDateCompleted
        '
        Me.colDateCompleted.FieldName = "DateCompleted"
        Me.colDateCompleted.Name = "colDateCompleted"
        Me.colDateCompleted.OptionsColumn.AllowEdit = False
        Me.colDateCompleted.OptionsColumn.ReadOnly = True
        '
        'btnRemoveChildPO
        '
        Me.btnRemoveChildPO.ImageIndex = 3
        Me.btnRemoveChildPO.ImageList = Me.LargeImages
        Me.btnRemoveChildPO.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnRemoveChildPO.Location = New System.Drawing.Point(303, 402)
        Me.btnRemoveChildPO.Name = "btnRemoveChildPO"
        Me.btnRemoveChildPO.Size = New System.Drawing.Size(86, 72)
        ToolTipTitleItem4.Text = "Remove PO"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Removes the selected PO from the current blanket PO"
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnRemoveChildPO.SuperTip = SuperToolTip4
        Me.btnRemoveChildPO.TabIndex = 5
        Me.btnRemoveChildPO.Text = "Remove PO"
        '
        'btnOpenPO
        '
        Me.btnOpenPO.ImageIndex = 5
        Me.btnOpenPO.ImageList = Me.LargeImages
        Me.btnOpenPO.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnOpenPO.Location = New System.Drawing.Point(205, 402)
        Me.btnOpenPO.Name = "btnOpenPO"
        Me.btnOpenPO.Size = New System.Drawing.Size(86, 72)
        ToolTipTitleItem5.Text = "Open Existing"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Opens an existing PO"
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.btnOpenPO.SuperTip = SuperToolTip5
        Me.btnOpenPO.TabIndex = 4
        Me.btnOpenPO.Text = "Open Existing"
        '
        'btnAddExisting
        '
        Me.btnAddExisting.ImageIndex = 4
        Me.btnAddExisting.ImageList = Me.LargeImages
        Me.btnAddExisting.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnAddExisting.Location = New System.Drawing.Point(107, 402)
        Me.btnAddExisting.Name = "btnAddExisting"
        Me.btnAddExisting.Size = New System.Drawing.Size(86, 72)
        ToolTipTitleItem6.Text = "Add Exiting"
        ToolTipItem6.LeftIndent = 6
        ToolTipItem6.Text = "Adds an exiting PO to this balnket PO"
        SuperToolTip6.Items.Add(ToolTipTitleItem6)
        SuperToolTip6.Items.Add(ToolTipItem6)
        Me.btnAddExisting.SuperTip = SuperToolTip6
        Me.btnAddExisting.TabIndex = 3
        Me.btnAddExisting.Text = "Add Existing"
        '
        'btnAddPO
        '
        Me.btnAddPO.ImageIndex = 2
        Me.btnAddPO.ImageList = Me.LargeImages
        Me.btnAddPO.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopCenter
        Me.btnAddPO.Location = New System.Drawing.Point(9, 402)
        Me.btnAddPO.Name = "btnAddPO"
        Me.btnAddPO.Size = New System.Drawing.Size(86, 72)
        ToolTipTitleItem7.Text = "Add New"
        ToolTipItem7.LeftIndent = 6
        ToolTipItem7.Text = "Creates a new purshase document and applies it ot the blanket PO "
        SuperToolTip7.Items.Add(ToolTipTitleItem7)
        SuperToolTip7.Items.Add(ToolTipItem7)
        Me.btnAddPO.SuperTip = SuperToolTip7
        Me.btnAddPO.TabIndex = 2
        Me.btnAddPO.Text = "Add New"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.txtChildTotal)
        Me.GroupControl2.Controls.Add(Me.txtChildDateCompleted)
        Me.GroupControl2.Controls.Add(Me.txtChildDateOrdered)
        Me.GroupControl2.Controls.Add(Me.txtChildDateCreated)
        Me.GroupControl2.Controls.Add(Me.cboChildStatus)
        Me.GroupControl2.Controls.Add(Me.LabelControl8)
        Me.GroupControl2.Controls.Add(Me.LabelControl10)
        Me.GroupControl2.Controls.Add(Me.LabelControl11)
        Me.GroupControl2.Controls.Add(Me.LabelControl12)
        Me.GroupControl2.Controls.Add(Me.LabelControl13)
        Me.GroupControl2.Controls.Add(Me.txtChildPONum)
        Me.GroupControl2.Controls.Add(Me.LabelControl14)
        Me.GroupControl2.Location = New System.Drawing.Point(28, 60)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(336, 293)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Document Information"
        '
        'txtChildTotal
        '
        Me.txtChildTotal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPurchase, "CostTotal", True))
        Me.txtChildTotal.Location = New System.Drawing.Point(138, 204)
        Me.txtChildTotal.Name = "txtChildTotal"
        Me.txtChildTotal.Properties.ReadOnly = True
        Me.txtChildTotal.Size = New System.Drawing.Size(114, 20)
        Me.txtChildTotal.TabIndex = 20
        '
        'txtChildDateCompleted
        '
        Me.txtChildDateCompleted.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPurchase, "DateCompleted", True))
        Me.txtChildDateCompleted.Location = New System.Drawing.Point(138, 163)
        Me.txtChildDateCompleted.Name = "txtChildDateCompleted"
        Me.txtChildDateCompleted.Properties.ReadOnly = True
        Me.txtChildDateCompleted.Size = New System.Drawing.Size(114, 20)
        Me.txtChildDateCompleted.TabIndex = 19
        '
        'txtChildDateOrdered
        '
        Me.txtChildDateOrdered.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPurchase, "DateOrdered", True))
        Me.txtChildDateOrdered.Location = New System.Drawing.Point(138, 123)
        Me.txtChildDateOrdered.Name = "txtChildDateOrdered"
        Me.txtChildDateOrdered.Properties.ReadOnly = True
        Me.txtChildDateOrdered.Size = New System.Drawing.Size(114, 20)
        Me.txtChildDateOrdered.TabIndex = 18
        '
        'txtChildDateCreated
        '
        Me.txtChildDateCreated.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPurchase, "PODate", True))
        Me.txtChildDateCreated.Location = New System.Drawing.Point(138, 84)
        Me.txtChildDateCreated.Name = "txtChildDateCreated"
        Me.txtChildDateCreated.Properties.ReadOnly = True
        Me.txtChildDateCreated.Size = New System.Drawing.Size(114, 20)
        Me.txtChildDateCreated.TabIndex = 17
        '
        'cboChildStatus
        '
        Me.cboChildStatus.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsPurchase, "Status", True))
        Me.cboChildStatus.Location = New System.Drawing.Point(138, 244)
        Me.cboChildStatus.Name = "cboChildStatus"
        Me.cboChildStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo, "", -1, True, False, False, DevExpress.XtraEditors.ImageLocation.MiddleCenter, Nothing, New DevExpress.Utils.KeyShortcut(System.Windows.Forms.Keys.None), SerializableAppearanceObject1, "", Nothing, Nothing, True)})
        Me.cboChildStatus.Properties.Items.AddRange(New Object() {"On-Hold", "Waiting Approval", "On-Order", "Completed", "Canceled"})
        Me.cboChildStatus.Properties.ReadOnly = True
        Me.cboChildStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboChildStatus.Size = New System.Drawing.Size(114, 20)
        Me.cboChildStatus.TabIndex = 15
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(26, 247)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(35, 13)
        Me.LabelControl8.TabIndex = 14
        Me.LabelControl8.Text = "Status:"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(26, 207)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl10.TabIndex = 10
        Me.LabelControl10.Text = "Total Amount:"
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(26, 166)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(81, 13)
        Me.LabelControl11.TabIndex = 7
        Me.LabelControl11.Text = "Date Completed:"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(26, 126)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(70, 13)
        Me.LabelControl12.TabIndex = 6
        Me.LabelControl12.Text = "Date Ordered:"
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(26, 87)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(69, 13)
        Me.LabelControl13.TabIndex = 4
        Me.LabelControl13.Text = "Date Created:"
        '
        'txtChildPONum
        '
        Me.txtChildPONum.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsPurchase, "PONum", True))
        Me.txtChildPONum.Location = New System.Drawing.Point(138, 45)
        Me.txtChildPONum.Name = "txtChildPONum"
        Me.txtChildPONum.Properties.ReadOnly = True
        Me.txtChildPONum.Size = New System.Drawing.Size(114, 20)
        Me.txtChildPONum.TabIndex = 1
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(26, 48)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(58, 13)
        Me.LabelControl14.TabIndex = 0
        Me.LabelControl14.Text = "PO Number:"
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.ImageIndex = 1
        Me.btnClose.ImageList = Me.LargeImages
        Me.btnClose.Location = New System.Drawing.Point(719, 556)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(86, 36)
        ToolTipTitleItem8.Text = "Close"
        ToolTipItem8.LeftIndent = 6
        ToolTipItem8.Text = "Closes this screen"
        SuperToolTip8.Items.Add(ToolTipTitleItem8)
        SuperToolTip8.Items.Add(ToolTipItem8)
        Me.btnClose.SuperTip = SuperToolTip8
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Close"
        '
        'taBlanketPO
        '
        Me.taBlanketPO.ClearBeforeFill = True
        '
        'taPurchase
        '
        Me.taPurchase.ClearBeforeFill = True
        '
        'frmBlanketPOs
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(838, 602)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmBlanketPOs"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Blanket POs"
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.pageBlanketPOs.ResumeLayout(False)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.bsBlanketPO, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ZalroZaDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtBalance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcAmount.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtSupplier.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateClosed.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateClosed.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateOpened.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateOpened.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPONum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabChildPOs.ResumeLayout(False)
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.bsPurchase, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtChildTotal.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildDateCompleted.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildDateOrdered.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildDateCreated.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboChildStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtChildPONum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents TabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents pageBlanketPOs As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabChildPOs As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents dataBlanketPOs As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnRecalulate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtBalance As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calcAmount As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSelectVendor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtSupplier As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateClosed As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateOpened As DevExpress.XtraEditors.DateEdit
    Friend WithEvents btnCheckPONum As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtPONum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents SplitContainerControl2 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents DataNavigator2 As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents GridControl2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnRemoveChildPO As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOpenPO As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAddExisting As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAddPO As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents cboChildStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtChildPONum As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bsBlanketPO As System.Windows.Forms.BindingSource
    Friend WithEvents ZalroZaDataSet As ElleRia.ZalroZaDataSet
    Friend WithEvents taBlanketPO As ElleRia.ZalroZaDataSetTableAdapters.BlanketPOTableAdapter
    Friend WithEvents colBlanketID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPONum As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateOpen As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateClosed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSupplier As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendorID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAmount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBalance As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents bsPurchase As System.Windows.Forms.BindingSource
    Friend WithEvents taPurchase As ElleRia.ZalroZaDataSetTableAdapters.PurchaseTableAdapter
    Friend WithEvents colUniqueID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateRequired As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatePromised As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateOrdered As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPONum1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPOPrinted As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReqPrinted As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostTaxes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostFreight As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostOther As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsBlanket As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsTaxable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBlanketID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRequesterID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBuyer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassification As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostCenter As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCarrier As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendorReference As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colApproval1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colApproval2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colApproval3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInvoiceNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUseEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSentEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMailTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendorID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShipTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComments As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTerms As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFOB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReqNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colConfirmation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProject As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPriority As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateCompleted As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtChildTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtChildDateCompleted As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtChildDateOrdered As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtChildDateCreated As DevExpress.XtraEditors.TextEdit
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents gridImages As System.Windows.Forms.ImageList
    Friend WithEvents btnRefreshData As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
End Class
