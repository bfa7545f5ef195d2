<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSpecialGroups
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSpecialGroups))
        Me.tabDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.txtField2 = New DevExpress.XtraEditors.TextEdit()
        Me.bsSpecial = New System.Windows.Forms.BindingSource()
        Me.MCMainDataSet = New drabeRex.MCMainDataSet()
        Me.txtGroupTitle = New DevExpress.XtraEditors.TextEdit()
        Me.lblField1 = New DevExpress.XtraEditors.LabelControl()
        Me.lblGroupTitle = New DevExpress.XtraEditors.LabelControl()
        Me.txtField1 = New DevExpress.XtraEditors.TextEdit()
        Me.txtField8 = New DevExpress.XtraEditors.TextEdit()
        Me.lblField2 = New DevExpress.XtraEditors.LabelControl()
        Me.lblUser8 = New DevExpress.XtraEditors.LabelControl()
        Me.lblField3 = New DevExpress.XtraEditors.LabelControl()
        Me.txtField7 = New DevExpress.XtraEditors.TextEdit()
        Me.txtField3 = New DevExpress.XtraEditors.TextEdit()
        Me.lblUser7 = New DevExpress.XtraEditors.LabelControl()
        Me.lblField4 = New DevExpress.XtraEditors.LabelControl()
        Me.txtField6 = New DevExpress.XtraEditors.TextEdit()
        Me.txtField4 = New DevExpress.XtraEditors.TextEdit()
        Me.lblUser6 = New DevExpress.XtraEditors.LabelControl()
        Me.lblField5 = New DevExpress.XtraEditors.LabelControl()
        Me.txtField5 = New DevExpress.XtraEditors.TextEdit()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.smallImages = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.largeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabLookup = New DevExpress.XtraTab.XtraTabPage()
        Me.grpRecords = New DevExpress.XtraEditors.GroupControl()
        Me.btnAddNew = New DevExpress.XtraEditors.SimpleButton()
        Me.btnDeleteRecord = New DevExpress.XtraEditors.SimpleButton()
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.grpSavedGroups = New DevExpress.XtraEditors.GroupControl()
        Me.gridGroups = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUniqueID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParentUID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModuleNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroupName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTitle10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colField10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.taSpecial = New drabeRex.MCMainDataSetTableAdapters.SpecialTableAdapter()
        Me.tabDetails.SuspendLayout()
        CType(Me.txtField2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSpecial, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtGroupTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtField1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtField8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtField7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtField3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtField6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtField4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtField5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.tabLookup.SuspendLayout()
        CType(Me.grpRecords, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRecords.SuspendLayout()
        CType(Me.grpSavedGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpSavedGroups.SuspendLayout()
        CType(Me.gridGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tabDetails
        '
        Me.tabDetails.Controls.Add(Me.txtField2)
        Me.tabDetails.Controls.Add(Me.txtGroupTitle)
        Me.tabDetails.Controls.Add(Me.lblField1)
        Me.tabDetails.Controls.Add(Me.lblGroupTitle)
        Me.tabDetails.Controls.Add(Me.txtField1)
        Me.tabDetails.Controls.Add(Me.txtField8)
        Me.tabDetails.Controls.Add(Me.lblField2)
        Me.tabDetails.Controls.Add(Me.lblUser8)
        Me.tabDetails.Controls.Add(Me.lblField3)
        Me.tabDetails.Controls.Add(Me.txtField7)
        Me.tabDetails.Controls.Add(Me.txtField3)
        Me.tabDetails.Controls.Add(Me.lblUser7)
        Me.tabDetails.Controls.Add(Me.lblField4)
        Me.tabDetails.Controls.Add(Me.txtField6)
        Me.tabDetails.Controls.Add(Me.txtField4)
        Me.tabDetails.Controls.Add(Me.lblUser6)
        Me.tabDetails.Controls.Add(Me.lblField5)
        Me.tabDetails.Controls.Add(Me.txtField5)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Size = New System.Drawing.Size(442, 272)
        Me.tabDetails.Text = "Details"
        '
        'txtField2
        '
        Me.txtField2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title2", True))
        Me.txtField2.EditValue = "User Field 2"
        Me.txtField2.Location = New System.Drawing.Point(94, 104)
        Me.txtField2.Name = "txtField2"
        Me.txtField2.Properties.MaxLength = 25
        Me.txtField2.Size = New System.Drawing.Size(108, 20)
        Me.txtField2.TabIndex = 3
        '
        'bsSpecial
        '
        Me.bsSpecial.DataMember = "Special"
        Me.bsSpecial.DataSource = Me.MCMainDataSet
        '
        'MCMainDataSet
        '
        Me.MCMainDataSet.DataSetName = "MCMainDataSet"
        Me.MCMainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtGroupTitle
        '
        Me.txtGroupTitle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "GroupName", True))
        Me.txtGroupTitle.EditValue = "User Defined Fields"
        Me.txtGroupTitle.Location = New System.Drawing.Point(94, 44)
        Me.txtGroupTitle.Name = "txtGroupTitle"
        Me.txtGroupTitle.Properties.MaxLength = 25
        Me.txtGroupTitle.Size = New System.Drawing.Size(146, 20)
        Me.txtGroupTitle.TabIndex = 21
        '
        'lblField1
        '
        Me.lblField1.Location = New System.Drawing.Point(18, 83)
        Me.lblField1.Name = "lblField1"
        Me.lblField1.Size = New System.Drawing.Size(54, 13)
        Me.lblField1.TabIndex = 0
        Me.lblField1.Text = "Field Title 1"
        '
        'lblGroupTitle
        '
        Me.lblGroupTitle.Location = New System.Drawing.Point(18, 47)
        Me.lblGroupTitle.Name = "lblGroupTitle"
        Me.lblGroupTitle.Size = New System.Drawing.Size(52, 13)
        Me.lblGroupTitle.TabIndex = 20
        Me.lblGroupTitle.Text = "Group Title"
        '
        'txtField1
        '
        Me.txtField1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title1", True))
        Me.txtField1.EditValue = "User Field 1"
        Me.txtField1.Location = New System.Drawing.Point(94, 78)
        Me.txtField1.Name = "txtField1"
        Me.txtField1.Properties.MaxLength = 25
        Me.txtField1.Size = New System.Drawing.Size(108, 20)
        Me.txtField1.TabIndex = 1
        '
        'txtField8
        '
        Me.txtField8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title8", True))
        Me.txtField8.EditValue = "User Field 8"
        Me.txtField8.Location = New System.Drawing.Point(304, 158)
        Me.txtField8.Name = "txtField8"
        Me.txtField8.Properties.MaxLength = 25
        Me.txtField8.Size = New System.Drawing.Size(108, 20)
        Me.txtField8.TabIndex = 15
        '
        'lblField2
        '
        Me.lblField2.Location = New System.Drawing.Point(18, 109)
        Me.lblField2.Name = "lblField2"
        Me.lblField2.Size = New System.Drawing.Size(54, 13)
        Me.lblField2.TabIndex = 2
        Me.lblField2.Text = "Field Title 2"
        '
        'lblUser8
        '
        Me.lblUser8.Location = New System.Drawing.Point(226, 161)
        Me.lblUser8.Name = "lblUser8"
        Me.lblUser8.Size = New System.Drawing.Size(54, 13)
        Me.lblUser8.TabIndex = 14
        Me.lblUser8.Text = "Field Title 8"
        '
        'lblField3
        '
        Me.lblField3.Location = New System.Drawing.Point(18, 135)
        Me.lblField3.Name = "lblField3"
        Me.lblField3.Size = New System.Drawing.Size(54, 13)
        Me.lblField3.TabIndex = 4
        Me.lblField3.Text = "Field Title 3"
        '
        'txtField7
        '
        Me.txtField7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title7", True))
        Me.txtField7.EditValue = "User Field 7"
        Me.txtField7.Location = New System.Drawing.Point(304, 132)
        Me.txtField7.Name = "txtField7"
        Me.txtField7.Properties.MaxLength = 25
        Me.txtField7.Size = New System.Drawing.Size(108, 20)
        Me.txtField7.TabIndex = 13
        '
        'txtField3
        '
        Me.txtField3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title3", True))
        Me.txtField3.EditValue = "User Field 3"
        Me.txtField3.Location = New System.Drawing.Point(94, 130)
        Me.txtField3.Name = "txtField3"
        Me.txtField3.Properties.MaxLength = 25
        Me.txtField3.Size = New System.Drawing.Size(108, 20)
        Me.txtField3.TabIndex = 5
        '
        'lblUser7
        '
        Me.lblUser7.Location = New System.Drawing.Point(226, 135)
        Me.lblUser7.Name = "lblUser7"
        Me.lblUser7.Size = New System.Drawing.Size(54, 13)
        Me.lblUser7.TabIndex = 12
        Me.lblUser7.Text = "Field Title 7"
        '
        'lblField4
        '
        Me.lblField4.Location = New System.Drawing.Point(18, 161)
        Me.lblField4.Name = "lblField4"
        Me.lblField4.Size = New System.Drawing.Size(54, 13)
        Me.lblField4.TabIndex = 6
        Me.lblField4.Text = "Field Title 4"
        '
        'txtField6
        '
        Me.txtField6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title6", True))
        Me.txtField6.EditValue = "User Field 6"
        Me.txtField6.Location = New System.Drawing.Point(304, 106)
        Me.txtField6.Name = "txtField6"
        Me.txtField6.Properties.MaxLength = 25
        Me.txtField6.Size = New System.Drawing.Size(108, 20)
        Me.txtField6.TabIndex = 11
        '
        'txtField4
        '
        Me.txtField4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title4", True))
        Me.txtField4.EditValue = "User Field 4"
        Me.txtField4.Location = New System.Drawing.Point(94, 156)
        Me.txtField4.Name = "txtField4"
        Me.txtField4.Properties.MaxLength = 25
        Me.txtField4.Size = New System.Drawing.Size(108, 20)
        Me.txtField4.TabIndex = 7
        '
        'lblUser6
        '
        Me.lblUser6.Location = New System.Drawing.Point(226, 109)
        Me.lblUser6.Name = "lblUser6"
        Me.lblUser6.Size = New System.Drawing.Size(54, 13)
        Me.lblUser6.TabIndex = 10
        Me.lblUser6.Text = "Field Title 6"
        '
        'lblField5
        '
        Me.lblField5.Location = New System.Drawing.Point(226, 82)
        Me.lblField5.Name = "lblField5"
        Me.lblField5.Size = New System.Drawing.Size(54, 13)
        Me.lblField5.TabIndex = 8
        Me.lblField5.Text = "Field Title 5"
        '
        'txtField5
        '
        Me.txtField5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title5", True))
        Me.txtField5.EditValue = "User Field 5"
        Me.txtField5.Location = New System.Drawing.Point(304, 79)
        Me.txtField5.Name = "txtField5"
        Me.txtField5.Properties.MaxLength = 25
        Me.txtField5.Size = New System.Drawing.Size(108, 20)
        Me.txtField5.TabIndex = 9
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 3
        Me.btnCancel.ImageList = Me.smallImages
        Me.btnCancel.Location = New System.Drawing.Point(301, 356)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(99, 29)
        Me.btnCancel.TabIndex = 29
        Me.btnCancel.Text = "Cancel"
        '
        'smallImages
        '
        Me.smallImages.ImageStream = CType(resources.GetObject("smallImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.smallImages.TransparentColor = System.Drawing.Color.Transparent
        Me.smallImages.Images.SetKeyName(0, "arrow_left_blue.png")
        Me.smallImages.Images.SetKeyName(1, "arrow_right_blue.png")
        Me.smallImages.Images.SetKeyName(2, "delete2_16h.png")
        Me.smallImages.Images.SetKeyName(3, "CloseHeaderAndFooter_16x16h.png")
        Me.smallImages.Images.SetKeyName(4, "CompleteOK2_16h.png")
        Me.smallImages.Images.SetKeyName(5, "add2_16h.png")
        Me.smallImages.Images.SetKeyName(6, "Save_16x16h.png")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.ImageIndex = 2
        Me.Label1.ImageList = Me.largeImages
        Me.Label1.Location = New System.Drawing.Point(22, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(277, 29)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "      Special User Fields"
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "CompleteOK2_32.png")
        Me.largeImages.Images.SetKeyName(1, "Close2_32h.png")
        Me.largeImages.Images.SetKeyName(2, "FormsDesigner32.png")
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Location = New System.Drawing.Point(7, 50)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.tabLookup
        Me.XtraTabControl1.Size = New System.Drawing.Size(448, 300)
        Me.XtraTabControl1.TabIndex = 30
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabLookup, Me.tabDetails})
        '
        'tabLookup
        '
        Me.tabLookup.Controls.Add(Me.grpRecords)
        Me.tabLookup.Controls.Add(Me.grpSavedGroups)
        Me.tabLookup.Name = "tabLookup"
        Me.tabLookup.Size = New System.Drawing.Size(442, 272)
        Me.tabLookup.Text = "Lookup"
        '
        'grpRecords
        '
        Me.grpRecords.Controls.Add(Me.btnAddNew)
        Me.grpRecords.Controls.Add(Me.btnDeleteRecord)
        Me.grpRecords.Controls.Add(Me.btnSaveChanges)
        Me.grpRecords.Location = New System.Drawing.Point(263, 13)
        Me.grpRecords.Name = "grpRecords"
        Me.grpRecords.Size = New System.Drawing.Size(165, 176)
        Me.grpRecords.TabIndex = 56
        Me.grpRecords.Text = "Group Options"
        '
        'btnAddNew
        '
        Me.btnAddNew.ImageIndex = 5
        Me.btnAddNew.ImageList = Me.smallImages
        Me.btnAddNew.Location = New System.Drawing.Point(29, 33)
        Me.btnAddNew.Name = "btnAddNew"
        Me.btnAddNew.Size = New System.Drawing.Size(100, 29)
        Me.btnAddNew.TabIndex = 40
        Me.btnAddNew.Text = "Add Group"
        '
        'btnDeleteRecord
        '
        Me.btnDeleteRecord.ImageIndex = 2
        Me.btnDeleteRecord.ImageList = Me.smallImages
        Me.btnDeleteRecord.Location = New System.Drawing.Point(29, 77)
        Me.btnDeleteRecord.Name = "btnDeleteRecord"
        Me.btnDeleteRecord.Size = New System.Drawing.Size(100, 29)
        Me.btnDeleteRecord.TabIndex = 41
        Me.btnDeleteRecord.Text = "Delete Group"
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.ImageIndex = 6
        Me.btnSaveChanges.ImageList = Me.smallImages
        Me.btnSaveChanges.Location = New System.Drawing.Point(29, 122)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(100, 29)
        Me.btnSaveChanges.TabIndex = 42
        Me.btnSaveChanges.Text = "Save Changes"
        '
        'grpSavedGroups
        '
        Me.grpSavedGroups.Controls.Add(Me.gridGroups)
        Me.grpSavedGroups.Location = New System.Drawing.Point(19, 13)
        Me.grpSavedGroups.Name = "grpSavedGroups"
        Me.grpSavedGroups.Size = New System.Drawing.Size(238, 242)
        Me.grpSavedGroups.TabIndex = 5
        Me.grpSavedGroups.Text = "Saved Groups"
        '
        'gridGroups
        '
        Me.gridGroups.DataSource = Me.bsSpecial
        Me.gridGroups.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridGroups.Location = New System.Drawing.Point(2, 21)
        Me.gridGroups.MainView = Me.GridView1
        Me.gridGroups.Name = "gridGroups"
        Me.gridGroups.Size = New System.Drawing.Size(234, 219)
        Me.gridGroups.TabIndex = 0
        Me.gridGroups.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID, Me.colParentUID, Me.colModuleNo, Me.colType, Me.colGroupName, Me.colTitle1, Me.colTitle2, Me.colTitle3, Me.colTitle4, Me.colTitle5, Me.colTitle6, Me.colTitle7, Me.colTitle8, Me.colTitle9, Me.colTitle10, Me.colField1, Me.colField2, Me.colField3, Me.colField4, Me.colField5, Me.colField6, Me.colField7, Me.colField8, Me.colField9, Me.colField10})
        Me.GridView1.GridControl = Me.gridGroups
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colUniqueID
        '
        Me.colUniqueID.FieldName = "UniqueID"
        Me.colUniqueID.Name = "colUniqueID"
        '
        'colParentUID
        '
        Me.colParentUID.FieldName = "ParentUID"
        Me.colParentUID.Name = "colParentUID"
        '
        'colModuleNo
        '
        Me.colModuleNo.FieldName = "ModuleNo"
        Me.colModuleNo.Name = "colModuleNo"
        '
        'colType
        '
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        '
        'colGroupName
        '
        Me.colGroupName.FieldName = "GroupName"
        Me.colGroupName.Name = "colGroupName"
        Me.colGroupName.Visible = True
        Me.colGroupName.VisibleIndex = 0
        '
        'colTitle1
        '
        Me.colTitle1.FieldName = "Title1"
        Me.colTitle1.Name = "colTitle1"
        '
        'colTitle2
        '
        Me.colTitle2.FieldName = "Title2"
        Me.colTitle2.Name = "colTitle2"
        '
        'colTitle3
        '
        Me.colTitle3.FieldName = "Title3"
        Me.colTitle3.Name = "colTitle3"
        '
        'colTitle4
        '
        Me.colTitle4.FieldName = "Title4"
        Me.colTitle4.Name = "colTitle4"
        '
        'colTitle5
        '
        Me.colTitle5.FieldName = "Title5"
        Me.colTitle5.Name = "colTitle5"
        '
        'colTitle6
        '
        Me.colTitle6.FieldName = "Title6"
        Me.colTitle6.Name = "colTitle6"
        '
        'colTitle7
        '
        Me.colTitle7.FieldName = "Title7"
        Me.colTitle7.Name = "colTitle7"
        '
        'colTitle8
        '
        Me.colTitle8.FieldName = "Title8"
        Me.colTitle8.Name = "colTitle8"
        '
        'colTitle9
        '
        Me.colTitle9.FieldName = "Title9"
        Me.colTitle9.Name = "colTitle9"
        '
        'colTitle10
        '
        Me.colTitle10.FieldName = "Title10"
        Me.colTitle10.Name = "colTitle10"
        '
        'colField1
        '
        Me.colField1.FieldName = "Field1"
        Me.colField1.Name = "colField1"
        '
        'colField2
        '
        Me.colField2.FieldName = "Field2"
        Me.colField2.Name = "colField2"
        '
        'colField3
        '
        Me.colField3.FieldName = "Field3"
        Me.colField3.Name = "colField3"
        '
        'colField4
        '
        Me.colField4.FieldName = "Field4"
        Me.colField4.Name = "colField4"
        '
        'colField5
        '
        Me.colField5.FieldName = "Field5"
        Me.colField5.Name = "colField5"
        '
        'colField6
        '
        Me.colField6.FieldName = "Field6"
        Me.colField6.Name = "colField6"
        '
        'colField7
        '
        Me.colField7.FieldName = "Field7"
        Me.colField7.Name = "colField7"
        '
        'colField8
        '
        Me.colField8.FieldName = "Field8"
        Me.colField8.Name = "colField8"
        '
        'colField9
        '
        Me.colField9.FieldName = "Field9"
        Me.colField9.Name = "colField9"
        '
        'colField10
        '
        Me.colField10.FieldName = "Field10"
        Me.colField10.Name = "colField10"
        '
        'btnAccept
        '
        Me.btnAccept.ImageIndex = 4
        Me.btnAccept.ImageList = Me.smallImages
        Me.btnAccept.Location = New System.Drawing.Point(55, 356)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(99, 29)
        Me.btnAccept.TabIndex = 28
        Me.btnAccept.Text = "     Accept"
        '
        'taSpecial
        '
        Me.taSpecial.ClearBeforeFill = True
        '
        'frmSpecialGroups
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(463, 392)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.btnAccept)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmSpecialGroups"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Special Fields Groups"
        Me.tabDetails.ResumeLayout(False)
        Me.tabDetails.PerformLayout()
        CType(Me.txtField2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSpecial, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtGroupTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtField1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtField8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtField7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtField3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtField6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtField4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtField5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.tabLookup.ResumeLayout(False)
        CType(Me.grpRecords, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRecords.ResumeLayout(False)
        CType(Me.grpSavedGroups, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpSavedGroups.ResumeLayout(False)
        CType(Me.gridGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents tabDetails As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents txtField2 As DevExpress.XtraEditors.TextEdit
    Public WithEvents bsSpecial As System.Windows.Forms.BindingSource
    Friend WithEvents MCMainDataSet As drabeRex.MCMainDataSet
    Friend WithEvents txtGroupTitle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblField1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblGroupTitle As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtField1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtField8 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblField2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblUser8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblField3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtField7 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtField3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUser7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblField4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtField6 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtField4 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblUser6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblField5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtField5 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents smallImages As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents largeImages As System.Windows.Forms.ImageList
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabLookup As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents grpRecords As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnAddNew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnDeleteRecord As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents grpSavedGroups As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents taSpecial As drabeRex.MCMainDataSetTableAdapters.SpecialTableAdapter
    Friend WithEvents gridGroups As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUniqueID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParentUID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModuleNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroupName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colField1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colField2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colField3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colField4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colField5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colField6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colField7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colField8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colField9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colField10 As DevExpress.XtraGrid.Columns.GridColumn
End Class
