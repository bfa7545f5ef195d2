<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTransfer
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
        Me.components = New System.ComponentModel.Container()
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTransfer))
        Me.btnSearch = New DevExpress.XtraEditors.SimpleButton()
        Me.txtRemUnitType = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRemInStock = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRemPartNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRemManufactuer = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.cboSearchField = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnConnection = New DevExpress.XtraEditors.SimpleButton()
        Me.txtConnection = New DevExpress.XtraEditors.MemoEdit()
        Me.taInventory = New LanbeRex.MCMainDataSetTableAdapters.InventoryTableAdapter()
        Me.TableAdapterManager = New LanbeRex.MCMainDataSetTableAdapters.TableAdapterManager()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.smallImages = New System.Windows.Forms.ImageList(Me.components)
        Me.rbOpen = New DevExpress.XtraBars.BarButtonItem()
        Me.rbFileSave = New DevExpress.XtraBars.BarButtonItem()
        Me.rbSetDefault = New DevExpress.XtraBars.BarButtonItem()
        Me.rbClose = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRemoteConnect = New DevExpress.XtraBars.BarButtonItem()
        Me.rbReport = New DevExpress.XtraBars.BarButtonItem()
        Me.rbMailReport = New DevExpress.XtraBars.BarButtonItem()
        Me.largeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.rpTransfer = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.tgRemote = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgConnections = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgReport = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgExit = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.txtRemReference = New DevExpress.XtraEditors.TextEdit()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.btnPerformTransfer = New DevExpress.XtraEditors.SimpleButton()
        Me.calTranferAmt = New DevExpress.XtraEditors.CalcEdit()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.cboTransferType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLocalUnitType = New DevExpress.XtraEditors.TextEdit()
        Me.bsInventory = New System.Windows.Forms.BindingSource(Me.components)
        Me.MCMainDataSet = New LanbeRex.MCMainDataSet()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLocalInStock = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLocalPartNo = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLocalManufacturer = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLocalReference = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLocalDescription = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.txtRemDecription = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        CType(Me.txtRemUnitType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRemInStock.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRemPartNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRemManufactuer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSearchField.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtConnection.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtRemReference.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.calTranferAmt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTransferType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocalUnitType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsInventory, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocalInStock.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocalPartNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocalManufacturer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocalReference.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocalDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtRemDecription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnSearch
        '
        Me.btnSearch.Location = New System.Drawing.Point(294, 24)
        Me.btnSearch.Name = "btnSearch"
        Me.btnSearch.Size = New System.Drawing.Size(75, 20)
        Me.btnSearch.TabIndex = 2
        Me.btnSearch.Text = "Search"
        '
        'txtRemUnitType
        '
        Me.txtRemUnitType.Location = New System.Drawing.Point(147, 378)
        Me.txtRemUnitType.Name = "txtRemUnitType"
        Me.txtRemUnitType.Properties.ReadOnly = True
        Me.txtRemUnitType.Size = New System.Drawing.Size(110, 20)
        Me.txtRemUnitType.TabIndex = 23
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(27, 381)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl8.TabIndex = 22
        Me.LabelControl8.Text = "Unit Type"
        '
        'txtRemInStock
        '
        Me.txtRemInStock.Location = New System.Drawing.Point(147, 342)
        Me.txtRemInStock.Name = "txtRemInStock"
        Me.txtRemInStock.Properties.ReadOnly = True
        Me.txtRemInStock.Size = New System.Drawing.Size(110, 20)
        Me.txtRemInStock.TabIndex = 21
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(27, 345)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(84, 13)
        Me.LabelControl9.TabIndex = 20
        Me.LabelControl9.Text = "In Stock Quantity"
        '
        'txtRemPartNo
        '
        Me.txtRemPartNo.Location = New System.Drawing.Point(147, 305)
        Me.txtRemPartNo.Name = "txtRemPartNo"
        Me.txtRemPartNo.Properties.ReadOnly = True
        Me.txtRemPartNo.Size = New System.Drawing.Size(205, 20)
        Me.txtRemPartNo.TabIndex = 19
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(27, 308)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl10.TabIndex = 18
        Me.LabelControl10.Text = "Part Number"
        '
        'txtRemManufactuer
        '
        Me.txtRemManufactuer.Location = New System.Drawing.Point(147, 270)
        Me.txtRemManufactuer.Name = "txtRemManufactuer"
        Me.txtRemManufactuer.Properties.ReadOnly = True
        Me.txtRemManufactuer.Size = New System.Drawing.Size(205, 20)
        Me.txtRemManufactuer.TabIndex = 17
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(27, 273)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl11.TabIndex = 16
        Me.LabelControl11.Text = "Manufacturer"
        '
        'cboSearchField
        '
        Me.cboSearchField.EditValue = "Part Number"
        Me.cboSearchField.Location = New System.Drawing.Point(120, 24)
        Me.cboSearchField.Name = "cboSearchField"
        Me.cboSearchField.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSearchField.Properties.Items.AddRange(New Object() {"Part Number", "Description", "Part Reference"})
        Me.cboSearchField.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboSearchField.Size = New System.Drawing.Size(168, 20)
        Me.cboSearchField.TabIndex = 0
        '
        'btnConnection
        '
        Me.btnConnection.Location = New System.Drawing.Point(341, 67)
        Me.btnConnection.Name = "btnConnection"
        Me.btnConnection.Size = New System.Drawing.Size(28, 20)
        Me.btnConnection.TabIndex = 1
        Me.btnConnection.Text = "..."
        '
        'txtConnection
        '
        Me.txtConnection.Location = New System.Drawing.Point(5, 24)
        Me.txtConnection.Name = "txtConnection"
        Me.txtConnection.Size = New System.Drawing.Size(333, 63)
        Me.txtConnection.TabIndex = 0
        Me.txtConnection.UseOptimizedRendering = True
        '
        'taInventory
        '
        Me.taInventory.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.AttachmentsTableAdapter = Nothing
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.EquipInventoryTableAdapter = Nothing
        Me.TableAdapterManager.InventoryTableAdapter = Me.taInventory
        Me.TableAdapterManager.Parts_AssetsTableAdapter = Nothing
        Me.TableAdapterManager.Parts_AssignTableAdapter = Nothing
        Me.TableAdapterManager.Parts_CompareTableAdapter = Nothing
        Me.TableAdapterManager.Parts_CostsTableAdapter = Nothing
        Me.TableAdapterManager.Parts_GroupsTableAdapter = Nothing
        Me.TableAdapterManager.Parts_MoveTableAdapter = Nothing
        Me.TableAdapterManager.Parts_SubsTableAdapter = Nothing
        Me.TableAdapterManager.Parts_VendorsTableAdapter = Nothing
        Me.TableAdapterManager.SpecialTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = LanbeRex.MCMainDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.smallImages
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.rbOpen, Me.rbFileSave, Me.rbSetDefault, Me.rbClose, Me.rbRemoteConnect, Me.rbReport, Me.rbMailReport})
        Me.RibbonControl1.LargeImages = Me.largeImages
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 8
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpTransfer})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.Size = New System.Drawing.Size(808, 145)
        '
        'smallImages
        '
        Me.smallImages.ColorDepth = System.Windows.Forms.ColorDepth.Depth8Bit
        Me.smallImages.ImageSize = New System.Drawing.Size(16, 16)
        Me.smallImages.TransparentColor = System.Drawing.Color.Transparent
        '
        'rbOpen
        '
        Me.rbOpen.Caption = "Open Saved Connection"
        Me.rbOpen.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbOpen.Id = 1
        Me.rbOpen.LargeImageIndex = 2
        Me.rbOpen.Name = "rbOpen"
        ToolTipTitleItem1.Text = "Open Saved Connection"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Open connectiions saved to file"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.rbOpen.SuperTip = SuperToolTip1
        '
        'rbFileSave
        '
        Me.rbFileSave.Caption = "Save Current Connection"
        Me.rbFileSave.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbFileSave.Id = 2
        Me.rbFileSave.LargeImageIndex = 1
        Me.rbFileSave.Name = "rbFileSave"
        ToolTipTitleItem2.Text = "Save Current Connection"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Save a copy of the current connection to file" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.rbFileSave.SuperTip = SuperToolTip2
        '
        'rbSetDefault
        '
        Me.rbSetDefault.Caption = "Set Current as Default"
        Me.rbSetDefault.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbSetDefault.Id = 3
        Me.rbSetDefault.LargeImageIndex = 3
        Me.rbSetDefault.Name = "rbSetDefault"
        ToolTipTitleItem3.Text = "Set Current as Default"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Sets the current connection as the default connection"
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.rbSetDefault.SuperTip = SuperToolTip3
        '
        'rbClose
        '
        Me.rbClose.Caption = "Close"
        Me.rbClose.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbClose.Id = 4
        Me.rbClose.LargeImageIndex = 0
        Me.rbClose.Name = "rbClose"
        ToolTipTitleItem4.Text = "Close"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Close this window" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.rbClose.SuperTip = SuperToolTip4
        '
        'rbRemoteConnect
        '
        Me.rbRemoteConnect.Caption = "Set Remote Connection"
        Me.rbRemoteConnect.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbRemoteConnect.Id = 5
        Me.rbRemoteConnect.LargeImageIndex = 4
        Me.rbRemoteConnect.Name = "rbRemoteConnect"
        ToolTipTitleItem5.Text = "Set Remote Connection"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Allows you to set up the connection to the remote database or warehouse"
        SuperToolTip5.Items.Add(ToolTipTitleItem5)
        SuperToolTip5.Items.Add(ToolTipItem5)
        Me.rbRemoteConnect.SuperTip = SuperToolTip5
        '
        'rbReport
        '
        Me.rbReport.Caption = "Report"
        Me.rbReport.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbReport.Id = 6
        Me.rbReport.LargeImageIndex = 5
        Me.rbReport.Name = "rbReport"
        '
        'rbMailReport
        '
        Me.rbMailReport.Caption = "Mail Report"
        Me.rbMailReport.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbMailReport.Id = 7
        Me.rbMailReport.LargeImageIndex = 6
        Me.rbMailReport.Name = "rbMailReport"
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "Close 32h.png")
        Me.largeImages.Images.SetKeyName(1, "Save 32h.png")
        Me.largeImages.Images.SetKeyName(2, "Open 32h.png")
        Me.largeImages.Images.SetKeyName(3, "Connect database32.png")
        Me.largeImages.Images.SetKeyName(4, "Network connection32.png")
        Me.largeImages.Images.SetKeyName(5, "Report32h.png")
        Me.largeImages.Images.SetKeyName(6, "Envelope 32h.png")
        '
        'rpTransfer
        '
        Me.rpTransfer.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.tgRemote, Me.rgConnections, Me.rgReport, Me.rgExit})
        Me.rpTransfer.Name = "rpTransfer"
        Me.rpTransfer.Text = "Inventory Transfer"
        '
        'tgRemote
        '
        Me.tgRemote.ItemLinks.Add(Me.rbRemoteConnect)
        Me.tgRemote.Name = "tgRemote"
        Me.tgRemote.ShowCaptionButton = False
        Me.tgRemote.Text = "Remote"
        '
        'rgConnections
        '
        Me.rgConnections.ItemLinks.Add(Me.rbOpen)
        Me.rgConnections.ItemLinks.Add(Me.rbFileSave)
        Me.rgConnections.ItemLinks.Add(Me.rbSetDefault)
        Me.rgConnections.Name = "rgConnections"
        Me.rgConnections.ShowCaptionButton = False
        Me.rgConnections.Text = "Connections"
        '
        'rgReport
        '
        Me.rgReport.ItemLinks.Add(Me.rbReport)
        Me.rgReport.ItemLinks.Add(Me.rbMailReport)
        Me.rgReport.Name = "rgReport"
        Me.rgReport.ShowCaptionButton = False
        Me.rgReport.Text = "Report"
        '
        'rgExit
        '
        Me.rgExit.ItemLinks.Add(Me.rbClose)
        Me.rgExit.Name = "rgExit"
        Me.rgExit.ShowCaptionButton = False
        Me.rgExit.Text = "Exit"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(16, 27)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(75, 13)
        Me.LabelControl7.TabIndex = 1
        Me.LabelControl7.Text = "Field to Search:"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'txtRemReference
        '
        Me.txtRemReference.Location = New System.Drawing.Point(147, 234)
        Me.txtRemReference.Name = "txtRemReference"
        Me.txtRemReference.Properties.ReadOnly = True
        Me.txtRemReference.Size = New System.Drawing.Size(205, 20)
        Me.txtRemReference.TabIndex = 15
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.GroupControl5)
        Me.GroupControl1.Controls.Add(Me.txtLocalUnitType)
        Me.GroupControl1.Controls.Add(Me.LabelControl6)
        Me.GroupControl1.Controls.Add(Me.txtLocalInStock)
        Me.GroupControl1.Controls.Add(Me.LabelControl5)
        Me.GroupControl1.Controls.Add(Me.txtLocalPartNo)
        Me.GroupControl1.Controls.Add(Me.LabelControl4)
        Me.GroupControl1.Controls.Add(Me.txtLocalManufacturer)
        Me.GroupControl1.Controls.Add(Me.LabelControl3)
        Me.GroupControl1.Controls.Add(Me.txtLocalReference)
        Me.GroupControl1.Controls.Add(Me.LabelControl2)
        Me.GroupControl1.Controls.Add(Me.txtLocalDescription)
        Me.GroupControl1.Controls.Add(Me.LabelControl1)
        Me.GroupControl1.Location = New System.Drawing.Point(8, 142)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(388, 421)
        Me.GroupControl1.TabIndex = 3
        Me.GroupControl1.Text = "Local Database/Warehouse"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.btnPerformTransfer)
        Me.GroupControl5.Controls.Add(Me.calTranferAmt)
        Me.GroupControl5.Controls.Add(Me.LabelControl15)
        Me.GroupControl5.Controls.Add(Me.cboTransferType)
        Me.GroupControl5.Controls.Add(Me.LabelControl14)
        Me.GroupControl5.Location = New System.Drawing.Point(23, 254)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(343, 153)
        Me.GroupControl5.TabIndex = 12
        Me.GroupControl5.Text = "Transfer Item"
        '
        'btnPerformTransfer
        '
        Me.btnPerformTransfer.Location = New System.Drawing.Point(85, 108)
        Me.btnPerformTransfer.Name = "btnPerformTransfer"
        Me.btnPerformTransfer.Size = New System.Drawing.Size(168, 30)
        Me.btnPerformTransfer.TabIndex = 13
        Me.btnPerformTransfer.Text = "Perform Transfer"
        '
        'calTranferAmt
        '
        Me.calTranferAmt.Location = New System.Drawing.Point(120, 72)
        Me.calTranferAmt.Name = "calTranferAmt"
        Me.calTranferAmt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calTranferAmt.Size = New System.Drawing.Size(110, 20)
        Me.calTranferAmt.TabIndex = 12
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(15, 72)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(86, 13)
        Me.LabelControl15.TabIndex = 11
        Me.LabelControl15.Text = "Transfer Quantity"
        '
        'cboTransferType
        '
        Me.cboTransferType.EditValue = "Transfer Local to Remote"
        Me.cboTransferType.Location = New System.Drawing.Point(120, 32)
        Me.cboTransferType.Name = "cboTransferType"
        Me.cboTransferType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTransferType.Properties.Items.AddRange(New Object() {"Transfer Local to Remote", "Transfer Remote to Local"})
        Me.cboTransferType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboTransferType.Size = New System.Drawing.Size(205, 20)
        Me.cboTransferType.TabIndex = 10
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(15, 35)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(68, 13)
        Me.LabelControl14.TabIndex = 9
        Me.LabelControl14.Text = "Transfer Type"
        '
        'txtLocalUnitType
        '
        Me.txtLocalUnitType.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "UnitType", True))
        Me.txtLocalUnitType.Location = New System.Drawing.Point(143, 214)
        Me.txtLocalUnitType.Name = "txtLocalUnitType"
        Me.txtLocalUnitType.Properties.ReadOnly = True
        Me.txtLocalUnitType.Size = New System.Drawing.Size(110, 20)
        Me.txtLocalUnitType.TabIndex = 11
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
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(23, 217)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(46, 13)
        Me.LabelControl6.TabIndex = 10
        Me.LabelControl6.Text = "Unit Type"
        '
        'txtLocalInStock
        '
        Me.txtLocalInStock.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "InStockQty", True))
        Me.txtLocalInStock.Location = New System.Drawing.Point(143, 178)
        Me.txtLocalInStock.Name = "txtLocalInStock"
        Me.txtLocalInStock.Properties.ReadOnly = True
        Me.txtLocalInStock.Size = New System.Drawing.Size(110, 20)
        Me.txtLocalInStock.TabIndex = 9
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(23, 181)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(84, 13)
        Me.LabelControl5.TabIndex = 8
        Me.LabelControl5.Text = "In Stock Quantity"
        '
        'txtLocalPartNo
        '
        Me.txtLocalPartNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "PartNo", True))
        Me.txtLocalPartNo.Location = New System.Drawing.Point(143, 141)
        Me.txtLocalPartNo.Name = "txtLocalPartNo"
        Me.txtLocalPartNo.Properties.ReadOnly = True
        Me.txtLocalPartNo.Size = New System.Drawing.Size(205, 20)
        Me.txtLocalPartNo.TabIndex = 7
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(23, 144)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(60, 13)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Part Number"
        '
        'txtLocalManufacturer
        '
        Me.txtLocalManufacturer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Manufacturer", True))
        Me.txtLocalManufacturer.Location = New System.Drawing.Point(143, 106)
        Me.txtLocalManufacturer.Name = "txtLocalManufacturer"
        Me.txtLocalManufacturer.Properties.ReadOnly = True
        Me.txtLocalManufacturer.Size = New System.Drawing.Size(205, 20)
        Me.txtLocalManufacturer.TabIndex = 5
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(23, 109)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(65, 13)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Manufacturer"
        '
        'txtLocalReference
        '
        Me.txtLocalReference.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Reference", True))
        Me.txtLocalReference.Location = New System.Drawing.Point(143, 70)
        Me.txtLocalReference.Name = "txtLocalReference"
        Me.txtLocalReference.Properties.ReadOnly = True
        Me.txtLocalReference.Size = New System.Drawing.Size(205, 20)
        Me.txtLocalReference.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(23, 73)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Part Reference"
        '
        'txtLocalDescription
        '
        Me.txtLocalDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsInventory, "Description", True))
        Me.txtLocalDescription.Location = New System.Drawing.Point(143, 36)
        Me.txtLocalDescription.Name = "txtLocalDescription"
        Me.txtLocalDescription.Properties.ReadOnly = True
        Me.txtLocalDescription.Size = New System.Drawing.Size(205, 20)
        Me.txtLocalDescription.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(23, 39)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Part Description"
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.btnConnection)
        Me.GroupControl3.Controls.Add(Me.txtConnection)
        Me.GroupControl3.Location = New System.Drawing.Point(14, 24)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(374, 94)
        Me.GroupControl3.TabIndex = 0
        Me.GroupControl3.Text = "Remote Connection"
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.txtRemUnitType)
        Me.GroupControl2.Controls.Add(Me.LabelControl8)
        Me.GroupControl2.Controls.Add(Me.txtRemInStock)
        Me.GroupControl2.Controls.Add(Me.LabelControl9)
        Me.GroupControl2.Controls.Add(Me.txtRemPartNo)
        Me.GroupControl2.Controls.Add(Me.LabelControl10)
        Me.GroupControl2.Controls.Add(Me.txtRemManufactuer)
        Me.GroupControl2.Controls.Add(Me.LabelControl11)
        Me.GroupControl2.Controls.Add(Me.txtRemReference)
        Me.GroupControl2.Controls.Add(Me.LabelControl12)
        Me.GroupControl2.Controls.Add(Me.txtRemDecription)
        Me.GroupControl2.Controls.Add(Me.LabelControl13)
        Me.GroupControl2.Controls.Add(Me.GroupControl4)
        Me.GroupControl2.Controls.Add(Me.GroupControl3)
        Me.GroupControl2.Location = New System.Drawing.Point(402, 142)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(406, 421)
        Me.GroupControl2.TabIndex = 5
        Me.GroupControl2.Text = "Remote Database/Warehouse"
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(27, 237)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(73, 13)
        Me.LabelControl12.TabIndex = 14
        Me.LabelControl12.Text = "Part Reference"
        '
        'txtRemDecription
        '
        Me.txtRemDecription.Location = New System.Drawing.Point(147, 200)
        Me.txtRemDecription.Name = "txtRemDecription"
        Me.txtRemDecription.Properties.ReadOnly = True
        Me.txtRemDecription.Size = New System.Drawing.Size(205, 20)
        Me.txtRemDecription.TabIndex = 13
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(27, 203)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(76, 13)
        Me.LabelControl13.TabIndex = 12
        Me.LabelControl13.Text = "Part Description"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.btnSearch)
        Me.GroupControl4.Controls.Add(Me.LabelControl7)
        Me.GroupControl4.Controls.Add(Me.cboSearchField)
        Me.GroupControl4.Location = New System.Drawing.Point(15, 124)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(374, 60)
        Me.GroupControl4.TabIndex = 1
        Me.GroupControl4.Text = "Locate Matching Record"
        '
        'frmTransfer
        '
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.[False]
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(808, 570)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.RibbonControl1)
        Me.FormBorderEffect = DevExpress.XtraEditors.FormBorderEffect.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTransfer"
        Me.Ribbon = Me.RibbonControl1
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Inventory Transfer"
        CType(Me.txtRemUnitType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRemInStock.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRemPartNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRemManufactuer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSearchField.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtConnection.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtRemReference.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.calTranferAmt.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTransferType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalUnitType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsInventory, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalInStock.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalPartNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalManufacturer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalReference.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocalDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtRemDecription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        Me.GroupControl4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnSearch As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtRemUnitType As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRemInStock As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRemPartNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRemManufactuer As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboSearchField As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents btnConnection As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtConnection As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents taInventory As LanbeRex.MCMainDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents TableAdapterManager As LanbeRex.MCMainDataSetTableAdapters.TableAdapterManager
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents smallImages As System.Windows.Forms.ImageList
    Friend WithEvents rbOpen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFileSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbSetDefault As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRemoteConnect As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbMailReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents largeImages As System.Windows.Forms.ImageList
    Friend WithEvents rpTransfer As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents tgRemote As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgConnections As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgReport As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgExit As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents txtRemReference As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnPerformTransfer As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents calTranferAmt As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTransferType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLocalUnitType As DevExpress.XtraEditors.TextEdit
    Friend WithEvents bsInventory As System.Windows.Forms.BindingSource
    Friend WithEvents MCMainDataSet As LanbeRex.MCMainDataSet
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLocalInStock As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLocalPartNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLocalManufacturer As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLocalReference As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLocalDescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtRemDecription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
End Class
