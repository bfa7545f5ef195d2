<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTripTracker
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTripTracker))
        Me.TabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabLookup = New DevExpress.XtraTab.XtraTabPage()
        Me.DataNavigator1 = New DevExpress.XtraEditors.DataNavigator()
        Me.bsTripTracker = New System.Windows.Forms.BindingSource(Me.components)
        Me.MCMainDataSet = New JaltaVan.MCMainDataSet()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUniqueID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetUID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTripStart = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTripEnd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOdometerStart = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOdometerEnd = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTotalMile = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDesignation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPurpose = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProject = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmployeeUID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBillable = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.lblEmployee = New DevExpress.XtraEditors.LabelControl()
        Me.txtEmployee = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtPurpose = New DevExpress.XtraEditors.ButtonEdit()
        Me.grpRecords = New DevExpress.XtraEditors.GroupControl()
        Me.btnSaveChanges = New DevExpress.XtraEditors.SimpleButton()
        Me.smallImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnDelete = New DevExpress.XtraEditors.SimpleButton()
        Me.btnAddNew = New DevExpress.XtraEditors.SimpleButton()
        Me.txtNotes = New DevExpress.XtraEditors.MemoEdit()
        Me.lblNotes = New DevExpress.XtraEditors.LabelControl()
        Me.btnUpdateMeter = New DevExpress.XtraEditors.SimpleButton()
        Me.txtTotalMiles = New DevExpress.XtraEditors.ButtonEdit()
        Me.lblMiles = New DevExpress.XtraEditors.LabelControl()
        Me.calcMeterEnd = New DevExpress.XtraEditors.CalcEdit()
        Me.lblMeterEnd = New DevExpress.XtraEditors.LabelControl()
        Me.calcMeterStart = New DevExpress.XtraEditors.CalcEdit()
        Me.lblMeterStart = New DevExpress.XtraEditors.LabelControl()
        Me.dateEnd = New DevExpress.XtraEditors.DateEdit()
        Me.lblEndDate = New DevExpress.XtraEditors.LabelControl()
        Me.dateStart = New DevExpress.XtraEditors.DateEdit()
        Me.lblStartDate = New DevExpress.XtraEditors.LabelControl()
        Me.lblProject = New DevExpress.XtraEditors.LabelControl()
        Me.lblPurpose = New DevExpress.XtraEditors.LabelControl()
        Me.lblDesignation = New DevExpress.XtraEditors.LabelControl()
        Me.txtDesignation = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtProject = New DevExpress.XtraEditors.ButtonEdit()
        Me.btnClose = New DevExpress.XtraEditors.SimpleButton()
        Me.taTripLog = New JaltaVan.MCMainDataSetTableAdapters.TripLogTableAdapter()
        Me.largeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabLookup.SuspendLayout()
        CType(Me.bsTripTracker, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDetails.SuspendLayout()
        CType(Me.txtEmployee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPurpose.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.grpRecords, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpRecords.SuspendLayout()
        CType(Me.txtNotes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTotalMiles.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcMeterEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.calcMeterStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEnd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateEnd.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateStart.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateStart.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDesignation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtProject.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(12, 34)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabLookup
        Me.TabControl1.Size = New System.Drawing.Size(653, 407)
        Me.TabControl1.TabIndex = 1
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabLookup, Me.tabDetails})
        '
        'tabLookup
        '
        Me.tabLookup.Controls.Add(Me.DataNavigator1)
        Me.tabLookup.Controls.Add(Me.GridControl1)
        Me.tabLookup.Name = "tabLookup"
        Me.tabLookup.Size = New System.Drawing.Size(647, 379)
        Me.tabLookup.Text = "Lookup"
        '
        'DataNavigator1
        '
        Me.DataNavigator1.Buttons.Append.Visible = False
        Me.DataNavigator1.Buttons.CancelEdit.Visible = False
        Me.DataNavigator1.Buttons.EndEdit.Visible = False
        Me.DataNavigator1.Buttons.Remove.Visible = False
        Me.DataNavigator1.DataSource = Me.bsTripTracker
        Me.DataNavigator1.Location = New System.Drawing.Point(455, 336)
        Me.DataNavigator1.Name = "DataNavigator1"
        Me.DataNavigator1.Size = New System.Drawing.Size(172, 24)
        Me.DataNavigator1.TabIndex = 1
        Me.DataNavigator1.Text = "DataNavigator1"
        '
        'bsTripTracker
        '
        Me.bsTripTracker.DataMember = "TripLog"
        Me.bsTripTracker.DataSource = Me.MCMainDataSet
        '
        'MCMainDataSet
        '
        Me.MCMainDataSet.DataSetName = "MCMainDataSet"
        Me.MCMainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.bsTripTracker
        Me.GridControl1.Location = New System.Drawing.Point(92, 3)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.Size = New System.Drawing.Size(357, 373)
        Me.GridControl1.TabIndex = 0
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID, Me.colAssetUID, Me.colTripStart, Me.colTripEnd, Me.colOdometerStart, Me.colOdometerEnd, Me.colTotalMile, Me.colDesignation, Me.colPurpose, Me.colProject, Me.colEmployeeUID, Me.colNotes, Me.colBillable})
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
        'colAssetUID
        '
        Me.colAssetUID.FieldName = "AssetUID"
        Me.colAssetUID.Name = "colAssetUID"
        '
        'colTripStart
        '
        Me.colTripStart.FieldName = "TripStart"
        Me.colTripStart.Name = "colTripStart"
        Me.colTripStart.OptionsColumn.AllowEdit = False
        Me.colTripStart.Visible = True
        Me.colTripStart.VisibleIndex = 0
        '
        'colTripEnd
        '
        Me.colTripEnd.FieldName = "TripEnd"
        Me.colTripEnd.Name = "colTripEnd"
        Me.colTripEnd.OptionsColumn.AllowEdit = False
        Me.colTripEnd.Visible = True
        Me.colTripEnd.VisibleIndex = 1
        '
        'colOdometerStart
        '
        Me.colOdometerStart.FieldName = "OdometerStart"
        Me.colOdometerStart.Name = "colOdometerStart"
        '
        'colOdometerEnd
        '
        Me.colOdometerEnd.FieldName = "OdometerEnd"
        Me.colOdometerEnd.Name = "colOdometerEnd"
        '
        'colTotalMile
        '
        Me.colTotalMile.FieldName = "TotalMile"
        Me.colTotalMile.Name = "colTotalMile"
        '
        'colDesignation
        '
        Me.colDesignation.FieldName = "Designation"
        Me.colDesignation.Name = "colDesignation"
        Me.colDesignation.OptionsColumn.AllowEdit = False
        Me.colDesignation.Visible = True
        Me.colDesignation.VisibleIndex = 2
        '
        'colPurpose
        '
        Me.colPurpose.FieldName = "Purpose"
        Me.colPurpose.Name = "colPurpose"
        '
        'colProject
        '
        Me.colProject.FieldName = "Project"
        Me.colProject.Name = "colProject"
        '
        'colEmployeeUID
        '
        Me.colEmployeeUID.FieldName = "EmployeeUID"
        Me.colEmployeeUID.Name = "colEmployeeUID"
        '
        'colNotes
        '
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        '
        'colBillable
        '
        Me.colBillable.FieldName = "Billable"
        Me.colBillable.Name = "colBillable"
        '
        'tabDetails
        '
        Me.tabDetails.Controls.Add(Me.lblEmployee)
        Me.tabDetails.Controls.Add(Me.txtEmployee)
        Me.tabDetails.Controls.Add(Me.txtPurpose)
        Me.tabDetails.Controls.Add(Me.grpRecords)
        Me.tabDetails.Controls.Add(Me.txtNotes)
        Me.tabDetails.Controls.Add(Me.lblNotes)
        Me.tabDetails.Controls.Add(Me.btnUpdateMeter)
        Me.tabDetails.Controls.Add(Me.txtTotalMiles)
        Me.tabDetails.Controls.Add(Me.lblMiles)
        Me.tabDetails.Controls.Add(Me.calcMeterEnd)
        Me.tabDetails.Controls.Add(Me.lblMeterEnd)
        Me.tabDetails.Controls.Add(Me.calcMeterStart)
        Me.tabDetails.Controls.Add(Me.lblMeterStart)
        Me.tabDetails.Controls.Add(Me.dateEnd)
        Me.tabDetails.Controls.Add(Me.lblEndDate)
        Me.tabDetails.Controls.Add(Me.dateStart)
        Me.tabDetails.Controls.Add(Me.lblStartDate)
        Me.tabDetails.Controls.Add(Me.lblProject)
        Me.tabDetails.Controls.Add(Me.lblPurpose)
        Me.tabDetails.Controls.Add(Me.lblDesignation)
        Me.tabDetails.Controls.Add(Me.txtDesignation)
        Me.tabDetails.Controls.Add(Me.txtProject)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Size = New System.Drawing.Size(647, 379)
        Me.tabDetails.Text = "Details"
        '
        'lblEmployee
        '
        Me.lblEmployee.Location = New System.Drawing.Point(22, 53)
        Me.lblEmployee.Name = "lblEmployee"
        Me.lblEmployee.Size = New System.Drawing.Size(50, 13)
        Me.lblEmployee.TabIndex = 41
        Me.lblEmployee.Text = "Employee:"
        '
        'txtEmployee
        '
        Me.txtEmployee.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsTripTracker, "EmployeeUID", True))
        Me.txtEmployee.Location = New System.Drawing.Point(143, 50)
        Me.txtEmployee.Name = "txtEmployee"
        Me.txtEmployee.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtEmployee.Properties.MaxLength = 50
        Me.txtEmployee.Properties.ReadOnly = True
        Me.txtEmployee.Size = New System.Drawing.Size(212, 20)
        Me.txtEmployee.TabIndex = 6
        '
        'txtPurpose
        '
        Me.txtPurpose.Location = New System.Drawing.Point(143, 278)
        Me.txtPurpose.Name = "txtPurpose"
        Me.txtPurpose.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtPurpose.Size = New System.Drawing.Size(212, 20)
        Me.txtPurpose.TabIndex = 3
        Me.txtPurpose.Visible = False
        '
        'grpRecords
        '
        Me.grpRecords.Controls.Add(Me.btnSaveChanges)
        Me.grpRecords.Controls.Add(Me.btnDelete)
        Me.grpRecords.Controls.Add(Me.btnAddNew)
        Me.grpRecords.Location = New System.Drawing.Point(372, 18)
        Me.grpRecords.Name = "grpRecords"
        Me.grpRecords.Size = New System.Drawing.Size(246, 120)
        Me.grpRecords.TabIndex = 20
        Me.grpRecords.Text = "Records"
        '
        'btnSaveChanges
        '
        Me.btnSaveChanges.Enabled = False
        Me.btnSaveChanges.ImageIndex = 3
        Me.btnSaveChanges.ImageList = Me.smallImages
        Me.btnSaveChanges.Location = New System.Drawing.Point(74, 74)
        Me.btnSaveChanges.Name = "btnSaveChanges"
        Me.btnSaveChanges.Size = New System.Drawing.Size(101, 29)
        Me.btnSaveChanges.TabIndex = 2
        Me.btnSaveChanges.Text = "Save Changes"
        '
        'smallImages
        '
        Me.smallImages.ImageStream = CType(resources.GetObject("smallImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.smallImages.TransparentColor = System.Drawing.Color.Transparent
        Me.smallImages.Images.SetKeyName(0, "add2_16h.png")
        Me.smallImages.Images.SetKeyName(1, "Close.png")
        Me.smallImages.Images.SetKeyName(2, "delete2_16h.png")
        Me.smallImages.Images.SetKeyName(3, "disk_blue16h.png")
        '
        'btnDelete
        '
        Me.btnDelete.Enabled = False
        Me.btnDelete.ImageIndex = 2
        Me.btnDelete.ImageList = Me.smallImages
        Me.btnDelete.Location = New System.Drawing.Point(124, 35)
        Me.btnDelete.Name = "btnDelete"
        Me.btnDelete.Size = New System.Drawing.Size(101, 22)
        Me.btnDelete.TabIndex = 1
        Me.btnDelete.Text = "Remove"
        '
        'btnAddNew
        '
        Me.btnAddNew.ImageIndex = 0
        Me.btnAddNew.ImageList = Me.smallImages
        Me.btnAddNew.Location = New System.Drawing.Point(17, 35)
        Me.btnAddNew.Name = "btnAddNew"
        Me.btnAddNew.Size = New System.Drawing.Size(101, 22)
        Me.btnAddNew.TabIndex = 0
        Me.btnAddNew.Text = "Add New"
        '
        'txtNotes
        '
        Me.txtNotes.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTripTracker, "Notes", True))
        Me.txtNotes.Location = New System.Drawing.Point(143, 227)
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(211, 43)
        Me.txtNotes.TabIndex = 18
        Me.txtNotes.UseOptimizedRendering = True
        '
        'lblNotes
        '
        Me.lblNotes.Location = New System.Drawing.Point(22, 229)
        Me.lblNotes.Name = "lblNotes"
        Me.lblNotes.Size = New System.Drawing.Size(28, 13)
        Me.lblNotes.TabIndex = 17
        Me.lblNotes.Text = "Notes"
        '
        'btnUpdateMeter
        '
        Me.btnUpdateMeter.Location = New System.Drawing.Point(22, 342)
        Me.btnUpdateMeter.Name = "btnUpdateMeter"
        Me.btnUpdateMeter.Size = New System.Drawing.Size(224, 21)
        Me.btnUpdateMeter.TabIndex = 19
        Me.btnUpdateMeter.Text = "Update Current Meter w/Odometer End"
        '
        'txtTotalMiles
        '
        Me.txtTotalMiles.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTripTracker, "TotalMile", True))
        Me.txtTotalMiles.Location = New System.Drawing.Point(143, 194)
        Me.txtTotalMiles.Name = "txtTotalMiles"
        Me.txtTotalMiles.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtTotalMiles.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.txtTotalMiles.Size = New System.Drawing.Size(106, 20)
        Me.txtTotalMiles.TabIndex = 16
        '
        'lblMiles
        '
        Me.lblMiles.Location = New System.Drawing.Point(22, 197)
        Me.lblMiles.Name = "lblMiles"
        Me.lblMiles.Size = New System.Drawing.Size(50, 13)
        Me.lblMiles.TabIndex = 15
        Me.lblMiles.Text = "Total Miles"
        '
        'calcMeterEnd
        '
        Me.calcMeterEnd.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsTripTracker, "OdometerEnd", True))
        Me.calcMeterEnd.Location = New System.Drawing.Point(143, 164)
        Me.calcMeterEnd.Name = "calcMeterEnd"
        Me.calcMeterEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcMeterEnd.Size = New System.Drawing.Size(106, 20)
        Me.calcMeterEnd.TabIndex = 14
        '
        'lblMeterEnd
        '
        Me.lblMeterEnd.Location = New System.Drawing.Point(22, 167)
        Me.lblMeterEnd.Name = "lblMeterEnd"
        Me.lblMeterEnd.Size = New System.Drawing.Size(73, 13)
        Me.lblMeterEnd.TabIndex = 13
        Me.lblMeterEnd.Text = "Odometer End:"
        '
        'calcMeterStart
        '
        Me.calcMeterStart.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsTripTracker, "OdometerStart", True))
        Me.calcMeterStart.Location = New System.Drawing.Point(143, 134)
        Me.calcMeterStart.Name = "calcMeterStart"
        Me.calcMeterStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcMeterStart.Size = New System.Drawing.Size(106, 20)
        Me.calcMeterStart.TabIndex = 12
        '
        'lblMeterStart
        '
        Me.lblMeterStart.Location = New System.Drawing.Point(22, 137)
        Me.lblMeterStart.Name = "lblMeterStart"
        Me.lblMeterStart.Size = New System.Drawing.Size(79, 13)
        Me.lblMeterStart.TabIndex = 11
        Me.lblMeterStart.Text = "Odometer Start:"
        '
        'dateEnd
        '
        Me.dateEnd.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsTripTracker, "TripEnd", True))
        Me.dateEnd.EditValue = Nothing
        Me.dateEnd.Location = New System.Drawing.Point(143, 105)
        Me.dateEnd.Name = "dateEnd"
        Me.dateEnd.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateEnd.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateEnd.Size = New System.Drawing.Size(106, 20)
        Me.dateEnd.TabIndex = 10
        '
        'lblEndDate
        '
        Me.lblEndDate.Location = New System.Drawing.Point(22, 108)
        Me.lblEndDate.Name = "lblEndDate"
        Me.lblEndDate.Size = New System.Drawing.Size(69, 13)
        Me.lblEndDate.TabIndex = 9
        Me.lblEndDate.Text = "Trip End Date:"
        '
        'dateStart
        '
        Me.dateStart.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsTripTracker, "TripStart", True))
        Me.dateStart.EditValue = Nothing
        Me.dateStart.Location = New System.Drawing.Point(143, 76)
        Me.dateStart.Name = "dateStart"
        Me.dateStart.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateStart.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateStart.Size = New System.Drawing.Size(106, 20)
        Me.dateStart.TabIndex = 8
        '
        'lblStartDate
        '
        Me.lblStartDate.Location = New System.Drawing.Point(22, 79)
        Me.lblStartDate.Name = "lblStartDate"
        Me.lblStartDate.Size = New System.Drawing.Size(75, 13)
        Me.lblStartDate.TabIndex = 7
        Me.lblStartDate.Text = "Trip Start Date:"
        '
        'lblProject
        '
        Me.lblProject.Location = New System.Drawing.Point(22, 312)
        Me.lblProject.Name = "lblProject"
        Me.lblProject.Size = New System.Drawing.Size(38, 13)
        Me.lblProject.TabIndex = 4
        Me.lblProject.Text = "Project:"
        Me.lblProject.Visible = False
        '
        'lblPurpose
        '
        Me.lblPurpose.Location = New System.Drawing.Point(22, 283)
        Me.lblPurpose.Name = "lblPurpose"
        Me.lblPurpose.Size = New System.Drawing.Size(64, 13)
        Me.lblPurpose.TabIndex = 2
        Me.lblPurpose.Text = "Trip Purpose:"
        Me.lblPurpose.Visible = False
        '
        'lblDesignation
        '
        Me.lblDesignation.Location = New System.Drawing.Point(22, 24)
        Me.lblDesignation.Name = "lblDesignation"
        Me.lblDesignation.Size = New System.Drawing.Size(81, 13)
        Me.lblDesignation.TabIndex = 0
        Me.lblDesignation.Text = "Trip Designation:"
        '
        'txtDesignation
        '
        Me.txtDesignation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsTripTracker, "Designation", True))
        Me.txtDesignation.Location = New System.Drawing.Point(143, 21)
        Me.txtDesignation.Name = "txtDesignation"
        Me.txtDesignation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtDesignation.Properties.MaxLength = 50
        Me.txtDesignation.Size = New System.Drawing.Size(212, 20)
        Me.txtDesignation.TabIndex = 1
        '
        'txtProject
        '
        Me.txtProject.Location = New System.Drawing.Point(143, 309)
        Me.txtProject.Name = "txtProject"
        Me.txtProject.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtProject.Properties.MaxLength = 50
        Me.txtProject.Size = New System.Drawing.Size(212, 20)
        Me.txtProject.TabIndex = 5
        Me.txtProject.Visible = False
        '
        'btnClose
        '
        Me.btnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnClose.ImageIndex = 1
        Me.btnClose.ImageList = Me.smallImages
        Me.btnClose.Location = New System.Drawing.Point(563, 442)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(93, 27)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "Close"
        '
        'taTripLog
        '
        Me.taTripLog.ClearBeforeFill = True
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "Close32h.png")
        Me.largeImages.Images.SetKeyName(1, "Road32h.png")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.ImageIndex = 1
        Me.Label1.ImageList = Me.largeImages
        Me.Label1.Location = New System.Drawing.Point(14, 4)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(255, 25)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "      Vehicle Trip Tracker"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'frmTripTracker
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnClose
        Me.ClientSize = New System.Drawing.Size(669, 474)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "frmTripTracker"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Vehicle Trip Tracker"
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabLookup.ResumeLayout(False)
        CType(Me.bsTripTracker, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDetails.ResumeLayout(False)
        Me.tabDetails.PerformLayout()
        CType(Me.txtEmployee.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPurpose.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.grpRecords, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpRecords.ResumeLayout(False)
        CType(Me.txtNotes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtTotalMiles.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcMeterEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.calcMeterStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEnd.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateEnd.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateStart.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateStart.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtDesignation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtProject.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabLookup As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabDetails As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents grpRecords As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtNotes As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblNotes As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnUpdateMeter As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtTotalMiles As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents lblMiles As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calcMeterEnd As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblMeterEnd As DevExpress.XtraEditors.LabelControl
    Friend WithEvents calcMeterStart As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents lblMeterStart As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateEnd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblEndDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateStart As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblStartDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblProject As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblPurpose As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblDesignation As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnSaveChanges As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents smallImages As System.Windows.Forms.ImageList
    Friend WithEvents btnDelete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAddNew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClose As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bsTripTracker As System.Windows.Forms.BindingSource
    Friend WithEvents MCMainDataSet As JaltaVan.MCMainDataSet
    Friend WithEvents taTripLog As JaltaVan.MCMainDataSetTableAdapters.TripLogTableAdapter
    Friend WithEvents DataNavigator1 As DevExpress.XtraEditors.DataNavigator
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUniqueID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetUID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTripStart As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTripEnd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOdometerStart As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOdometerEnd As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTotalMile As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDesignation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPurpose As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProject As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmployeeUID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBillable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents txtDesignation As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtPurpose As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents txtProject As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents lblEmployee As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEmployee As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents largeImages As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
End Class
