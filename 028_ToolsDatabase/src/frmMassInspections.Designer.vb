<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMassInspections
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMassInspections))
        Me.gridTools = New DevExpress.XtraEditors.GroupControl()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.bsTools = New System.Windows.Forms.BindingSource()
        Me.MCMainDataSet = New Tools_Database.MCMainDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colToolID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassification = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStorage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBuilding = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSerial = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAsset = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colManufacturer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNextInspect = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmployID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmployName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPicture = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateOut = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDueDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateIn = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLastInspect = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIsAvailable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserTitle1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserTitle2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserTitle3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserTitle4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserField1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserField2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserField3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserField4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmployRef = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBarcode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBarcodeText = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSelected = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.rbSelectAll = New DevExpress.XtraBars.BarButtonItem()
        Me.rbClearAll = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRecordInspect = New DevExpress.XtraBars.BarButtonItem()
        Me.rbClose = New DevExpress.XtraBars.BarButtonItem()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgSelection = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgCreate = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgExit = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.lblTitle = New System.Windows.Forms.Label()
        Me.btnComments = New DevExpress.XtraEditors.SimpleButton()
        Me.txtComments = New DevExpress.XtraEditors.MemoEdit()
        Me.lblComments = New DevExpress.XtraEditors.LabelControl()
        Me.btnSelect = New DevExpress.XtraEditors.SimpleButton()
        Me.txtInspectedBy = New DevExpress.XtraEditors.TextEdit()
        Me.lblInspectedBy = New DevExpress.XtraEditors.LabelControl()
        Me.dateInspection = New DevExpress.XtraEditors.DateEdit()
        Me.lblDate = New DevExpress.XtraEditors.LabelControl()
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.taTools = New Tools_Database.MCMainDataSetTableAdapters.ToolsTableAdapter()
        CType(Me.gridTools, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gridTools.SuspendLayout()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsTools, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtComments.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInspectedBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateInspection.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateInspection.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'gridTools
        '
        Me.gridTools.Controls.Add(Me.GridControl1)
        Me.gridTools.Location = New System.Drawing.Point(0, 146)
        Me.gridTools.Name = "gridTools"
        Me.gridTools.Size = New System.Drawing.Size(622, 437)
        Me.gridTools.TabIndex = 0
        Me.gridTools.Text = "Tool Records"
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.bsTools
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(2, 21)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.RibbonControl1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(618, 414)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'bsTools
        '
        Me.bsTools.DataMember = "Tools"
        Me.bsTools.DataSource = Me.MCMainDataSet
        '
        'MCMainDataSet
        '
        Me.MCMainDataSet.DataSetName = "MCMainDataSet"
        Me.MCMainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colToolID, Me.colDescription, Me.colLocation, Me.colClassification, Me.colStorage, Me.colBuilding, Me.colSerial, Me.colAsset, Me.colManufacturer, Me.colModel, Me.colNextInspect, Me.colCost, Me.colEmployID, Me.colEmployName, Me.colPicture, Me.colDateOut, Me.colDueDate, Me.colDateIn, Me.colLastInspect, Me.colIsAvailable, Me.colUserTitle1, Me.colUserTitle2, Me.colUserTitle3, Me.colUserTitle4, Me.colUserField1, Me.colUserField2, Me.colUserField3, Me.colUserField4, Me.colReference, Me.colEmployRef, Me.colNotes, Me.colBarcode, Me.colBarcodeText, Me.colSelected})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsSelection.MultiSelect = True
        Me.GridView1.OptionsSelection.MultiSelectMode = DevExpress.XtraGrid.Views.Grid.GridMultiSelectMode.CheckBoxRowSelect
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDescription, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colToolID
        '
        Me.colToolID.FieldName = "ToolID"
        Me.colToolID.Name = "colToolID"
        Me.colToolID.OptionsColumn.AllowEdit = False
        Me.colToolID.OptionsColumn.ReadOnly = True
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        Me.colDescription.OptionsColumn.ReadOnly = True
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 1
        Me.colDescription.Width = 190
        '
        'colLocation
        '
        Me.colLocation.FieldName = "Location"
        Me.colLocation.Name = "colLocation"
        Me.colLocation.OptionsColumn.AllowEdit = False
        Me.colLocation.OptionsColumn.ReadOnly = True
        Me.colLocation.Visible = True
        Me.colLocation.VisibleIndex = 4
        Me.colLocation.Width = 177
        '
        'colClassification
        '
        Me.colClassification.FieldName = "Classification"
        Me.colClassification.Name = "colClassification"
        Me.colClassification.OptionsColumn.AllowEdit = False
        Me.colClassification.OptionsColumn.ReadOnly = True
        Me.colClassification.Visible = True
        Me.colClassification.VisibleIndex = 3
        Me.colClassification.Width = 164
        '
        'colStorage
        '
        Me.colStorage.FieldName = "Storage"
        Me.colStorage.Name = "colStorage"
        Me.colStorage.OptionsColumn.AllowEdit = False
        Me.colStorage.OptionsColumn.ReadOnly = True
        '
        'colBuilding
        '
        Me.colBuilding.FieldName = "Building"
        Me.colBuilding.Name = "colBuilding"
        Me.colBuilding.OptionsColumn.AllowEdit = False
        Me.colBuilding.OptionsColumn.ReadOnly = True
        '
        'colSerial
        '
        Me.colSerial.FieldName = "Serial"
        Me.colSerial.Name = "colSerial"
        Me.colSerial.OptionsColumn.AllowEdit = False
        Me.colSerial.OptionsColumn.ReadOnly = True
        '
        'colAsset
        '
        Me.colAsset.FieldName = "Asset"
        Me.colAsset.Name = "colAsset"
        Me.colAsset.OptionsColumn.AllowEdit = False
        Me.colAsset.OptionsColumn.ReadOnly = True
        '
        'colManufacturer
        '
        Me.colManufacturer.FieldName = "Manufacturer"
        Me.colManufacturer.Name = "colManufacturer"
        Me.colManufacturer.OptionsColumn.AllowEdit = False
        Me.colManufacturer.OptionsColumn.ReadOnly = True
        '
        'colModel
        '
        Me.colModel.FieldName = "Model"
        Me.colModel.Name = "colModel"
        Me.colModel.OptionsColumn.AllowEdit = False
        Me.colModel.OptionsColumn.ReadOnly = True
        '
        'colNextInspect
        '
        Me.colNextInspect.FieldName = "NextInspect"
        Me.colNextInspect.Name = "colNextInspect"
        Me.colNextInspect.OptionsColumn.AllowEdit = False
        Me.colNextInspect.OptionsColumn.ReadOnly = True
        '
        'colCost
        '
        Me.colCost.FieldName = "Cost"
        Me.colCost.Name = "colCost"
        Me.colCost.OptionsColumn.AllowEdit = False
        Me.colCost.OptionsColumn.ReadOnly = True
        '
        'colEmployID
        '
        Me.colEmployID.FieldName = "EmployID"
        Me.colEmployID.Name = "colEmployID"
        Me.colEmployID.OptionsColumn.AllowEdit = False
        Me.colEmployID.OptionsColumn.ReadOnly = True
        '
        'colEmployName
        '
        Me.colEmployName.FieldName = "EmployName"
        Me.colEmployName.Name = "colEmployName"
        Me.colEmployName.OptionsColumn.AllowEdit = False
        Me.colEmployName.OptionsColumn.ReadOnly = True
        '
        'colPicture
        '
        Me.colPicture.FieldName = "Picture"
        Me.colPicture.Name = "colPicture"
        Me.colPicture.OptionsColumn.AllowEdit = False
        Me.colPicture.OptionsColumn.ReadOnly = True
        '
        'colDateOut
        '
        Me.colDateOut.FieldName = "DateOut"
        Me.colDateOut.Name = "colDateOut"
        Me.colDateOut.OptionsColumn.AllowEdit = False
        Me.colDateOut.OptionsColumn.ReadOnly = True
        '
        'colDueDate
        '
        Me.colDueDate.FieldName = "DueDate"
        Me.colDueDate.Name = "colDueDate"
        Me.colDueDate.OptionsColumn.AllowEdit = False
        Me.colDueDate.OptionsColumn.ReadOnly = True
        '
        'colDateIn
        '
        Me.colDateIn.FieldName = "DateIn"
        Me.colDateIn.Name = "colDateIn"
        Me.colDateIn.OptionsColumn.AllowEdit = False
        Me.colDateIn.OptionsColumn.ReadOnly = True
        '
        'colLastInspect
        '
        Me.colLastInspect.FieldName = "LastInspect"
        Me.colLastInspect.Name = "colLastInspect"
        Me.colLastInspect.OptionsColumn.AllowEdit = False
        Me.colLastInspect.OptionsColumn.ReadOnly = True
        '
        'colIsAvailable
        '
        Me.colIsAvailable.FieldName = "IsAvailable"
        Me.colIsAvailable.Name = "colIsAvailable"
        Me.colIsAvailable.OptionsColumn.AllowEdit = False
        Me.colIsAvailable.OptionsColumn.ReadOnly = True
        '
        'colUserTitle1
        '
        Me.colUserTitle1.FieldName = "UserTitle1"
        Me.colUserTitle1.Name = "colUserTitle1"
        Me.colUserTitle1.OptionsColumn.AllowEdit = False
        Me.colUserTitle1.OptionsColumn.ReadOnly = True
        '
        'colUserTitle2
        '
        Me.colUserTitle2.FieldName = "UserTitle2"
        Me.colUserTitle2.Name = "colUserTitle2"
        Me.colUserTitle2.OptionsColumn.AllowEdit = False
        Me.colUserTitle2.OptionsColumn.ReadOnly = True
        '
        'colUserTitle3
        '
        Me.colUserTitle3.FieldName = "UserTitle3"
        Me.colUserTitle3.Name = "colUserTitle3"
        Me.colUserTitle3.OptionsColumn.AllowEdit = False
        Me.colUserTitle3.OptionsColumn.ReadOnly = True
        '
        'colUserTitle4
        '
        Me.colUserTitle4.FieldName = "UserTitle4"
        Me.colUserTitle4.Name = "colUserTitle4"
        Me.colUserTitle4.OptionsColumn.AllowEdit = False
        Me.colUserTitle4.OptionsColumn.ReadOnly = True
        '
        'colUserField1
        '
        Me.colUserField1.FieldName = "UserField1"
        Me.colUserField1.Name = "colUserField1"
        Me.colUserField1.OptionsColumn.AllowEdit = False
        Me.colUserField1.OptionsColumn.ReadOnly = True
        '
        'colUserField2
        '
        Me.colUserField2.FieldName = "UserField2"
        Me.colUserField2.Name = "colUserField2"
        Me.colUserField2.OptionsColumn.AllowEdit = False
        Me.colUserField2.OptionsColumn.ReadOnly = True
        '
        'colUserField3
        '
        Me.colUserField3.FieldName = "UserField3"
        Me.colUserField3.Name = "colUserField3"
        Me.colUserField3.OptionsColumn.AllowEdit = False
        Me.colUserField3.OptionsColumn.ReadOnly = True
        '
        'colUserField4
        '
        Me.colUserField4.FieldName = "UserField4"
        Me.colUserField4.Name = "colUserField4"
        Me.colUserField4.OptionsColumn.AllowEdit = False
        Me.colUserField4.OptionsColumn.ReadOnly = True
        '
        'colReference
        '
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.OptionsColumn.AllowEdit = False
        Me.colReference.OptionsColumn.ReadOnly = True
        Me.colReference.Visible = True
        Me.colReference.VisibleIndex = 2
        Me.colReference.Width = 90
        '
        'colEmployRef
        '
        Me.colEmployRef.FieldName = "EmployRef"
        Me.colEmployRef.Name = "colEmployRef"
        Me.colEmployRef.OptionsColumn.AllowEdit = False
        Me.colEmployRef.OptionsColumn.ReadOnly = True
        '
        'colNotes
        '
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        Me.colNotes.OptionsColumn.AllowEdit = False
        Me.colNotes.OptionsColumn.ReadOnly = True
        '
        'colBarcode
        '
        Me.colBarcode.FieldName = "Barcode"
        Me.colBarcode.Name = "colBarcode"
        Me.colBarcode.OptionsColumn.AllowEdit = False
        Me.colBarcode.OptionsColumn.ReadOnly = True
        '
        'colBarcodeText
        '
        Me.colBarcodeText.FieldName = "BarcodeText"
        Me.colBarcodeText.Name = "colBarcodeText"
        Me.colBarcodeText.OptionsColumn.AllowEdit = False
        Me.colBarcodeText.OptionsColumn.ReadOnly = True
        '
        'colSelected
        '
        Me.colSelected.FieldName = "Selected"
        Me.colSelected.Name = "colSelected"
        Me.colSelected.OptionsColumn.AllowEdit = False
        Me.colSelected.OptionsColumn.ReadOnly = True
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.rbSelectAll, Me.rbClearAll, Me.rbRecordInspect, Me.rbClose})
        Me.RibbonControl1.LargeImages = Me.LargeImages
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 5
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.Size = New System.Drawing.Size(989, 145)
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
        'rbRecordInspect
        '
        Me.rbRecordInspect.Caption = "Record Inspections"
        Me.rbRecordInspect.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbRecordInspect.Id = 3
        Me.rbRecordInspect.LargeImageIndex = 3
        Me.rbRecordInspect.Name = "rbRecordInspect"
        '
        'rbClose
        '
        Me.rbClose.Caption = "Close"
        Me.rbClose.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbClose.Id = 4
        Me.rbClose.LargeImageIndex = 2
        Me.rbClose.Name = "rbClose"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "ChecksClearAll32h.png")
        Me.LargeImages.Images.SetKeyName(1, "SelectAll32h.png")
        Me.LargeImages.Images.SetKeyName(2, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(3, "Update32h.png")
        Me.LargeImages.Images.SetKeyName(4, "Tool_Inspection_Log_32x32h.png")
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgSelection, Me.rgCreate, Me.rgExit})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Multiple Inspections"
        '
        'rgSelection
        '
        Me.rgSelection.ItemLinks.Add(Me.rbSelectAll)
        Me.rgSelection.ItemLinks.Add(Me.rbClearAll)
        Me.rgSelection.Name = "rgSelection"
        Me.rgSelection.ShowCaptionButton = False
        Me.rgSelection.Text = "Selection"
        '
        'rgCreate
        '
        Me.rgCreate.ItemLinks.Add(Me.rbRecordInspect)
        Me.rgCreate.Name = "rgCreate"
        Me.rgCreate.ShowCaptionButton = False
        Me.rgCreate.Text = "Create"
        '
        'rgExit
        '
        Me.rgExit.ItemLinks.Add(Me.rbClose)
        Me.rgExit.Name = "rgExit"
        Me.rgExit.ShowCaptionButton = False
        Me.rgExit.Text = "Exit"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 582)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(989, 32)
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.lblTitle)
        Me.GroupControl2.Controls.Add(Me.btnComments)
        Me.GroupControl2.Controls.Add(Me.txtComments)
        Me.GroupControl2.Controls.Add(Me.lblComments)
        Me.GroupControl2.Controls.Add(Me.btnSelect)
        Me.GroupControl2.Controls.Add(Me.txtInspectedBy)
        Me.GroupControl2.Controls.Add(Me.lblInspectedBy)
        Me.GroupControl2.Controls.Add(Me.dateInspection)
        Me.GroupControl2.Controls.Add(Me.lblDate)
        Me.GroupControl2.Location = New System.Drawing.Point(628, 146)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(349, 235)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Inspection Information"
        '
        'lblTitle
        '
        Me.lblTitle.AutoSize = True
        Me.lblTitle.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblTitle.ImageIndex = 4
        Me.lblTitle.ImageList = Me.LargeImages
        Me.lblTitle.Location = New System.Drawing.Point(21, 21)
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.Size = New System.Drawing.Size(242, 29)
        Me.lblTitle.TabIndex = 48
        Me.lblTitle.Text = "      Tool Inspection"
        '
        'btnComments
        '
        Me.btnComments.Location = New System.Drawing.Point(17, 157)
        Me.btnComments.Name = "btnComments"
        Me.btnComments.Size = New System.Drawing.Size(55, 19)
        Me.btnComments.TabIndex = 47
        Me.btnComments.Text = "Select"
        '
        'txtComments
        '
        Me.txtComments.Location = New System.Drawing.Point(109, 136)
        Me.txtComments.Name = "txtComments"
        Me.txtComments.Size = New System.Drawing.Size(229, 83)
        Me.txtComments.TabIndex = 46
        Me.txtComments.UseOptimizedRendering = True
        '
        'lblComments
        '
        Me.lblComments.Location = New System.Drawing.Point(17, 138)
        Me.lblComments.Name = "lblComments"
        Me.lblComments.Size = New System.Drawing.Size(50, 13)
        Me.lblComments.TabIndex = 45
        Me.lblComments.Text = "Comments"
        '
        'btnSelect
        '
        Me.btnSelect.Location = New System.Drawing.Point(283, 101)
        Me.btnSelect.Name = "btnSelect"
        Me.btnSelect.Size = New System.Drawing.Size(55, 19)
        Me.btnSelect.TabIndex = 44
        Me.btnSelect.Text = "Select"
        '
        'txtInspectedBy
        '
        Me.txtInspectedBy.Location = New System.Drawing.Point(109, 100)
        Me.txtInspectedBy.Name = "txtInspectedBy"
        Me.txtInspectedBy.Size = New System.Drawing.Size(160, 20)
        Me.txtInspectedBy.TabIndex = 43
        '
        'lblInspectedBy
        '
        Me.lblInspectedBy.Location = New System.Drawing.Point(17, 102)
        Me.lblInspectedBy.Name = "lblInspectedBy"
        Me.lblInspectedBy.Size = New System.Drawing.Size(63, 13)
        Me.lblInspectedBy.TabIndex = 42
        Me.lblInspectedBy.Text = "Inspected By"
        '
        'dateInspection
        '
        Me.dateInspection.EditValue = Nothing
        Me.dateInspection.Location = New System.Drawing.Point(109, 67)
        Me.dateInspection.Name = "dateInspection"
        Me.dateInspection.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateInspection.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateInspection.Size = New System.Drawing.Size(100, 20)
        Me.dateInspection.TabIndex = 41
        '
        'lblDate
        '
        Me.lblDate.Location = New System.Drawing.Point(17, 70)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(76, 13)
        Me.lblDate.TabIndex = 40
        Me.lblDate.Text = "Inspection Date"
        '
        'btnAccept
        '
        Me.btnAccept.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnAccept.Appearance.Options.UseFont = True
        Me.btnAccept.ImageIndex = 3
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.btnAccept.Location = New System.Drawing.Point(705, 413)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(208, 60)
        Me.btnAccept.TabIndex = 38
        Me.btnAccept.Text = "Record Inspections"
        '
        'taTools
        '
        Me.taTools.ClearBeforeFill = True
        '
        'frmMassInspections
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(989, 614)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.gridTools)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMassInspections"
        Me.Ribbon = Me.RibbonControl1
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Perform Multiple Tool Inspections"
        CType(Me.gridTools, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gridTools.ResumeLayout(False)
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsTools, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.txtComments.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtInspectedBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateInspection.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateInspection.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gridTools As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnComments As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtComments As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblComments As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSelect As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtInspectedBy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblInspectedBy As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateInspection As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblTitle As System.Windows.Forms.Label
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rgSelection As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents bsTools As System.Windows.Forms.BindingSource
    Friend WithEvents MCMainDataSet As Tools_Database.MCMainDataSet
    Friend WithEvents taTools As Tools_Database.MCMainDataSetTableAdapters.ToolsTableAdapter
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colToolID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLocation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassification As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStorage As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBuilding As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSerial As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAsset As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colManufacturer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNextInspect As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmployID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmployName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPicture As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateOut As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDueDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateIn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLastInspect As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsAvailable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserTitle1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserTitle2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserTitle3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserTitle4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserField1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserField2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserField3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserField4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReference As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmployRef As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBarcode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBarcodeText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSelected As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rbSelectAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents rbClearAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRecordInspect As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgCreate As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgExit As DevExpress.XtraBars.Ribbon.RibbonPageGroup
End Class
