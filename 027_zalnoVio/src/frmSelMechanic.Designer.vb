Partial Class frmSelMechanic
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSelMechanic))
        Dim EmgPhoneLabel As System.Windows.Forms.Label
        Dim EmgContactLabel As System.Windows.Forms.Label
        Dim ReferenceLabel As System.Windows.Forms.Label
        Dim PayRateLabel As System.Windows.Forms.Label
        Dim EmailLabel As System.Windows.Forms.Label
        Dim CrewLabel As System.Windows.Forms.Label
        Dim MobilePhoneLabel As System.Windows.Forms.Label
        Dim OfficeExtLabel As System.Windows.Forms.Label
        Dim OfficePhoneLabel As System.Windows.Forms.Label
        Dim JobTitleLabel As System.Windows.Forms.Label
        Dim NameLabel As System.Windows.Forms.Label
        Me.colTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSSNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDOB = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPayRate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCrew = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRelation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHireDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPicture = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMemo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmgPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmgContact = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZipCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCellPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPager = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHomePhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSex = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaritalStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabSchedule = New DevExpress.XtraTab.XtraTabPage()
        Me.gridWOs = New DevExpress.XtraGrid.GridControl()
        Me.bsWorkOrders = New System.Windows.Forms.BindingSource()
        Me.MCWorkDataSet = New zalnoVio.MCWorkDataSet()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUniqueID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cololdID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWOType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStartDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEndDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubject = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLabel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResourceID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReminderInfo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCustomField1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTaskID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPriority = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstDownTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateCreated = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStartTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEndTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRecurXX = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGenerateWhenDone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGenerated = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssetName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssign1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssign2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssign3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRequester = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRequesterEmail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRequesterPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassification = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepairCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProject = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRequesterSendMail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAutoEmailAllow = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAutoEmailSent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPMMember = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPMGroupID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserCap1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserCap2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserVal1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserVal2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSafetyID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colComments1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompletionDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompletedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInspectedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAuditGroupID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMeterValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colActualDownTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNextMeter = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDelays = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHistory = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostLabor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostContractor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostParts = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostTaxes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostOther = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCostTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colManagerID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMeterWarning = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParentID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colChildID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendorUID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendorUsed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVendorAutoMail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPercentDone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmailList = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmailManager = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBarcode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRecurranceInfo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNewNoticeSent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDoneSent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager()
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.components = New System.ComponentModel.Container()
        Me.smallImages = New System.Windows.Forms.ImageList(Me.components)
        Me.rbGridPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGridSave = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGridReset = New DevExpress.XtraBars.BarButtonItem()
        Me.EmgPhoneTextBox = New System.Windows.Forms.TextBox()
        Me.bsEmployees = New System.Windows.Forms.BindingSource()
        Me.MainDemoDataSet = New zalnoVio.MainDemoDataSet()
        Me.MCMainDataSet = New zalsaRex.MCMainDataSet()
        Me.EmgContactTextBox = New System.Windows.Forms.TextBox()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.tabDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.ckActive = New DevExpress.XtraEditors.CheckEdit()
        Me.cboCrew = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboJobTitle = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnAutoReference = New DevExpress.XtraEditors.SimpleButton()
        Me.btnCheckReference = New DevExpress.XtraEditors.SimpleButton()
        Me.txtReference = New System.Windows.Forms.TextBox()
        Me.PayRateTextBox = New System.Windows.Forms.TextBox()
        Me.EmailTextBox = New System.Windows.Forms.TextBox()
        Me.MobilePhoneTextBox = New System.Windows.Forms.TextBox()
        Me.OfficeExtTextBox = New System.Windows.Forms.TextBox()
        Me.OfficePhoneTextBox = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.TextBox()
        Me.colOfficeExt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOfficePhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSecurity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReason = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTermDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRehire = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colResume = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInactive = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEMail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCharges = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobClass = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMechCnt = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.lblEmployee = New System.Windows.Forms.Label()
        Me.TabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.tabLookup = New DevExpress.XtraTab.XtraTabPage()
        Me.gridEmployees = New DevExpress.XtraGrid.GridControl()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridPopupMenu = New DevExpress.XtraBars.PopupMenu()
        Me.dataEmployees = New DevExpress.XtraEditors.DataNavigator()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.ckFilterRow = New DevExpress.XtraEditors.CheckEdit()
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.ckActiveOnly = New DevExpress.XtraEditors.CheckEdit()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.WorkOrdersTableAdapter = New zalnoVio.MCWorkDataSetTableAdapters.WorkOrdersTableAdapter()
        Me.taEmployees = New zalnoVio.MainDemoDataSetTableAdapters.EmployeesTableAdapter()
        Me.lblDBPath = New System.Windows.Forms.Label()
        EmgPhoneLabel = New System.Windows.Forms.Label()
        EmgContactLabel = New System.Windows.Forms.Label()
        ReferenceLabel = New System.Windows.Forms.Label()
        PayRateLabel = New System.Windows.Forms.Label()
        EmailLabel = New System.Windows.Forms.Label()
        CrewLabel = New System.Windows.Forms.Label()
        MobilePhoneLabel = New System.Windows.Forms.Label()
        OfficeExtLabel = New System.Windows.Forms.Label()
        OfficePhoneLabel = New System.Windows.Forms.Label()
        JobTitleLabel = New System.Windows.Forms.Label()
        NameLabel = New System.Windows.Forms.Label()
        Me.tabSchedule.SuspendLayout()
        CType(Me.gridWOs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsWorkOrders, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCWorkDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsEmployees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MainDemoDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.tabDetails.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.ckActive.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCrew.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboJobTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tabLookup.SuspendLayout()
        CType(Me.gridEmployees, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridPopupMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckFilterRow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckActiveOnly.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'EmgPhoneLabel
        '
        EmgPhoneLabel.AutoSize = True
        EmgPhoneLabel.Location = New System.Drawing.Point(324, 37)
        EmgPhoneLabel.Name = "EmgPhoneLabel"
        EmgPhoneLabel.Size = New System.Drawing.Size(64, 13)
        EmgPhoneLabel.TabIndex = 2
        EmgPhoneLabel.Text = "Emg Phone:"
        '
        'EmgContactLabel
        '
        EmgContactLabel.AutoSize = True
        EmgContactLabel.Location = New System.Drawing.Point(16, 37)
        EmgContactLabel.Name = "EmgContactLabel"
        EmgContactLabel.Size = New System.Drawing.Size(72, 13)
        EmgContactLabel.TabIndex = 0
        EmgContactLabel.Text = "Emg Contact:"
        '
        'ReferenceLabel
        '
        ReferenceLabel.AutoSize = True
        ReferenceLabel.Location = New System.Drawing.Point(15, 108)
        ReferenceLabel.Name = "ReferenceLabel"
        ReferenceLabel.Size = New System.Drawing.Size(61, 13)
        ReferenceLabel.TabIndex = 8
        ReferenceLabel.Text = "Reference:"
        '
        'PayRateLabel
        '
        PayRateLabel.AutoSize = True
        PayRateLabel.Location = New System.Drawing.Point(18, 236)
        PayRateLabel.Name = "PayRateLabel"
        PayRateLabel.Size = New System.Drawing.Size(55, 13)
        PayRateLabel.TabIndex = 20
        PayRateLabel.Text = "Pay Rate:"
        '
        'EmailLabel
        '
        EmailLabel.AutoSize = True
        EmailLabel.Location = New System.Drawing.Point(18, 201)
        EmailLabel.Name = "EmailLabel"
        EmailLabel.Size = New System.Drawing.Size(35, 13)
        EmailLabel.TabIndex = 18
        EmailLabel.Text = "Email:"
        '
        'CrewLabel
        '
        CrewLabel.AutoSize = True
        CrewLabel.Location = New System.Drawing.Point(333, 76)
        CrewLabel.Name = "CrewLabel"
        CrewLabel.Size = New System.Drawing.Size(36, 13)
        CrewLabel.TabIndex = 5
        CrewLabel.Text = "Crew:"
        '
        'MobilePhoneLabel
        '
        MobilePhoneLabel.AutoSize = True
        MobilePhoneLabel.Location = New System.Drawing.Point(18, 171)
        MobilePhoneLabel.Name = "MobilePhoneLabel"
        MobilePhoneLabel.Size = New System.Drawing.Size(74, 13)
        MobilePhoneLabel.TabIndex = 16
        MobilePhoneLabel.Text = "Mobile Phone:"
        '
        'OfficeExtLabel
        '
        OfficeExtLabel.AutoSize = True
        OfficeExtLabel.Location = New System.Drawing.Point(333, 137)
        OfficeExtLabel.Name = "OfficeExtLabel"
        OfficeExtLabel.Size = New System.Drawing.Size(59, 13)
        OfficeExtLabel.TabIndex = 14
        OfficeExtLabel.Text = "Office Ext:"
        '
        'OfficePhoneLabel
        '
        OfficePhoneLabel.AutoSize = True
        OfficePhoneLabel.Location = New System.Drawing.Point(15, 137)
        OfficePhoneLabel.Name = "OfficePhoneLabel"
        OfficePhoneLabel.Size = New System.Drawing.Size(73, 13)
        OfficePhoneLabel.TabIndex = 12
        OfficePhoneLabel.Text = "Office Phone:"
        '
        'JobTitleLabel
        '
        JobTitleLabel.AutoSize = True
        JobTitleLabel.Location = New System.Drawing.Point(15, 76)
        JobTitleLabel.Name = "JobTitleLabel"
        JobTitleLabel.Size = New System.Drawing.Size(51, 13)
        JobTitleLabel.TabIndex = 2
        JobTitleLabel.Text = "Job Title:"
        '
        'NameLabel
        '
        NameLabel.AutoSize = True
        NameLabel.Location = New System.Drawing.Point(15, 44)
        NameLabel.Name = "NameLabel"
        NameLabel.Size = New System.Drawing.Size(38, 13)
        NameLabel.TabIndex = 0
        NameLabel.Text = "Name:"
        '
        'colTitle
        '
        Me.colTitle.FieldName = "Title"
        Me.colTitle.Name = "colTitle"
        Me.colTitle.OptionsColumn.AllowEdit = False
        Me.colTitle.Visible = True
        Me.colTitle.VisibleIndex = 2
        Me.colTitle.Width = 117
        '
        'colSSNo
        '
        Me.colSSNo.FieldName = "SSNo"
        Me.colSSNo.Name = "colSSNo"
        Me.colSSNo.OptionsColumn.AllowEdit = False
        '
        'colDOB
        '
        Me.colDOB.FieldName = "DOB"
        Me.colDOB.Name = "colDOB"
        Me.colDOB.OptionsColumn.AllowEdit = False
        '
        'colPayRate
        '
        Me.colPayRate.FieldName = "PayRate"
        Me.colPayRate.Name = "colPayRate"
        Me.colPayRate.OptionsColumn.AllowEdit = False
        '
        'colCrew
        '
        Me.colCrew.FieldName = "Crew"
        Me.colCrew.Name = "colCrew"
        Me.colCrew.OptionsColumn.AllowEdit = False
        Me.colCrew.Visible = True
        Me.colCrew.VisibleIndex = 4
        Me.colCrew.Width = 45
        '
        'colRelation
        '
        Me.colRelation.FieldName = "Relation"
        Me.colRelation.Name = "colRelation"
        Me.colRelation.OptionsColumn.AllowEdit = False
        '
        'colStatus
        '
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.OptionsColumn.AllowEdit = False
        '
        'colHireDate
        '
        Me.colHireDate.FieldName = "HireDate"
        Me.colHireDate.Name = "colHireDate"
        Me.colHireDate.OptionsColumn.AllowEdit = False
        '
        'colReference
        '
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.OptionsColumn.AllowEdit = False
        Me.colReference.Visible = True
        Me.colReference.VisibleIndex = 1
        Me.colReference.Width = 70
        '
        'colPicture
        '
        Me.colPicture.FieldName = "Picture"
        Me.colPicture.Name = "colPicture"
        Me.colPicture.OptionsColumn.AllowEdit = False
        '
        'colMemo
        '
        Me.colMemo.FieldName = "recMemo"
        Me.colMemo.Name = "colMemo"
        Me.colMemo.OptionsColumn.AllowEdit = False
        '
        'colMType
        '
        Me.colMType.FieldName = "MType"
        Me.colMType.Name = "colMType"
        Me.colMType.OptionsColumn.AllowEdit = False
        '
        'colEmgPhone
        '
        Me.colEmgPhone.FieldName = "EmgPhone"
        Me.colEmgPhone.Name = "colEmgPhone"
        Me.colEmgPhone.OptionsColumn.AllowEdit = False
        '
        'colEmgContact
        '
        Me.colEmgContact.FieldName = "EmgContact"
        Me.colEmgContact.Name = "colEmgContact"
        Me.colEmgContact.OptionsColumn.AllowEdit = False
        '
        'colZipCode
        '
        Me.colZipCode.FieldName = "ZipCode"
        Me.colZipCode.Name = "colZipCode"
        Me.colZipCode.OptionsColumn.AllowEdit = False
        '
        'colState
        '
        Me.colState.FieldName = "State"
        Me.colState.Name = "colState"
        Me.colState.OptionsColumn.AllowEdit = False
        '
        'colCity
        '
        Me.colCity.FieldName = "City"
        Me.colCity.Name = "colCity"
        Me.colCity.OptionsColumn.AllowEdit = False
        '
        'colAddress2
        '
        Me.colAddress2.FieldName = "Address2"
        Me.colAddress2.Name = "colAddress2"
        Me.colAddress2.OptionsColumn.AllowEdit = False
        '
        'colAddress1
        '
        Me.colAddress1.FieldName = "Address1"
        Me.colAddress1.Name = "colAddress1"
        Me.colAddress1.OptionsColumn.AllowEdit = False
        '
        'colCellPhone
        '
        Me.colCellPhone.FieldName = "CellPhone"
        Me.colCellPhone.Name = "colCellPhone"
        Me.colCellPhone.OptionsColumn.AllowEdit = False
        '
        'colPager
        '
        Me.colPager.FieldName = "Pager"
        Me.colPager.Name = "colPager"
        Me.colPager.OptionsColumn.AllowEdit = False
        '
        'colHomePhone
        '
        Me.colHomePhone.FieldName = "HomePhone"
        Me.colHomePhone.Name = "colHomePhone"
        Me.colHomePhone.OptionsColumn.AllowEdit = False
        '
        'colSex
        '
        Me.colSex.FieldName = "Sex"
        Me.colSex.Name = "colSex"
        Me.colSex.OptionsColumn.AllowEdit = False
        '
        'colName
        '
        Me.colName.FieldName = "Name"
        Me.colName.Name = "colName"
        Me.colName.OptionsColumn.AllowEdit = False
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 0
        Me.colName.Width = 81
        '
        'colMaritalStatus
        '
        Me.colMaritalStatus.FieldName = "MaritalStatus"
        Me.colMaritalStatus.Name = "colMaritalStatus"
        Me.colMaritalStatus.OptionsColumn.AllowEdit = False
        '
        'tabSchedule
        '
        Me.tabSchedule.Controls.Add(Me.gridWOs)
        Me.tabSchedule.Name = "tabSchedule"
        Me.tabSchedule.Size = New System.Drawing.Size(582, 341)
        Me.tabSchedule.Text = "WO Schedule"
        '
        'gridWOs
        '
        Me.gridWOs.DataSource = Me.bsWorkOrders
        Me.gridWOs.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridWOs.EmbeddedNavigator.Buttons.Append.Visible = False
        Me.gridWOs.EmbeddedNavigator.Buttons.CancelEdit.Visible = False
        Me.gridWOs.EmbeddedNavigator.Buttons.Edit.Visible = False
        Me.gridWOs.EmbeddedNavigator.Buttons.EndEdit.Visible = False
        Me.gridWOs.EmbeddedNavigator.Buttons.Remove.Visible = False
        Me.gridWOs.Location = New System.Drawing.Point(0, 0)
        Me.gridWOs.MainView = Me.GridView2
        Me.gridWOs.MenuManager = Me.BarManager1
        Me.gridWOs.Name = "gridWOs"
        Me.gridWOs.Size = New System.Drawing.Size(582, 341)
        Me.gridWOs.TabIndex = 0
        Me.gridWOs.UseEmbeddedNavigator = True
        Me.gridWOs.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'bsWorkOrders
        '
        Me.bsWorkOrders.DataMember = "WorkOrders"
        Me.bsWorkOrders.DataSource = Me.MCWorkDataSet
        '
        'MCWorkDataSet
        '
        Me.MCWorkDataSet.DataSetName = "MCWorkDataSet"
        Me.MCWorkDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID, Me.cololdID, Me.colWOType, Me.colStartDate, Me.colEndDate, Me.colSubject, Me.colLocation, Me.colDescription, Me.colStatus1, Me.colLabel, Me.colResourceID, Me.colReminderInfo, Me.colCustomField1, Me.colTaskID, Me.colPriority, Me.colEstDownTime, Me.colDateCreated, Me.colStartTime, Me.colEndTime, Me.colRecurXX, Me.colGenerateWhenDone, Me.colGenerated, Me.colAssetID, Me.colAssetType, Me.colAssetName, Me.colAssign1, Me.colAssign2, Me.colAssign3, Me.colRequester, Me.colRequesterEmail, Me.colRequesterPhone, Me.colClassification, Me.colRepairCode, Me.colAccount, Me.colProject, Me.colRequesterSendMail, Me.colAutoEmailAllow, Me.colAutoEmailSent, Me.colPMMember, Me.colPMGroupID, Me.colUserCap1, Me.colUserCap2, Me.colUserVal1, Me.colUserVal2, Me.colSafetyID, Me.colComments1, Me.colCompletionDate, Me.colCompletedBy, Me.colInspectedBy, Me.colAuditGroupID, Me.colMeterValue, Me.colActualDownTime, Me.colNextMeter, Me.colDelays, Me.colHistory, Me.colCostLabor, Me.colCostContractor, Me.colCostParts, Me.colCostTaxes, Me.colCostOther, Me.colCostTotal, Me.colManagerID, Me.colMeterWarning, Me.colParentID, Me.colChildID, Me.colVendorUID, Me.colVendorUsed, Me.colVendorAutoMail, Me.colPercentDone, Me.colEmailList, Me.colEmailManager, Me.colBarcode, Me.colRecurranceInfo, Me.colNewNoticeSent, Me.colDoneSent})
        Me.GridView2.GridControl = Me.gridWOs
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsCustomization.AllowGroup = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colUniqueID
        '
        Me.colUniqueID.FieldName = "UniqueID"
        Me.colUniqueID.Name = "colUniqueID"
        Me.colUniqueID.OptionsColumn.AllowEdit = False
        '
        'cololdID
        '
        Me.cololdID.FieldName = "oldID"
        Me.cololdID.Name = "cololdID"
        Me.cololdID.OptionsColumn.AllowEdit = False
        '
        'colWOType
        '
        Me.colWOType.FieldName = "WOType"
        Me.colWOType.Name = "colWOType"
        Me.colWOType.OptionsColumn.AllowEdit = False
        '
        'colStartDate
        '
        Me.colStartDate.FieldName = "StartDate"
        Me.colStartDate.Name = "colStartDate"
        Me.colStartDate.OptionsColumn.AllowEdit = False
        Me.colStartDate.Visible = True
        Me.colStartDate.VisibleIndex = 1
        Me.colStartDate.Width = 242
        '
        'colEndDate
        '
        Me.colEndDate.FieldName = "EndDate"
        Me.colEndDate.Name = "colEndDate"
        Me.colEndDate.OptionsColumn.AllowEdit = False
        Me.colEndDate.Visible = True
        Me.colEndDate.VisibleIndex = 2
        Me.colEndDate.Width = 230
        '
        'colSubject
        '
        Me.colSubject.FieldName = "Subject"
        Me.colSubject.Name = "colSubject"
        Me.colSubject.OptionsColumn.AllowEdit = False
        Me.colSubject.Visible = True
        Me.colSubject.VisibleIndex = 3
        Me.colSubject.Width = 679
        '
        'colLocation
        '
        Me.colLocation.FieldName = "Location"
        Me.colLocation.Name = "colLocation"
        Me.colLocation.OptionsColumn.AllowEdit = False
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        '
        'colStatus1
        '
        Me.colStatus1.FieldName = "Status"
        Me.colStatus1.Name = "colStatus1"
        Me.colStatus1.OptionsColumn.AllowEdit = False
        '
        'colLabel
        '
        Me.colLabel.FieldName = "Label"
        Me.colLabel.Name = "colLabel"
        Me.colLabel.OptionsColumn.AllowEdit = False
        '
        'colResourceID
        '
        Me.colResourceID.FieldName = "ResourceID"
        Me.colResourceID.Name = "colResourceID"
        Me.colResourceID.OptionsColumn.AllowEdit = False
        '
        'colReminderInfo
        '
        Me.colReminderInfo.FieldName = "ReminderInfo"
        Me.colReminderInfo.Name = "colReminderInfo"
        Me.colReminderInfo.OptionsColumn.AllowEdit = False
        '
        'colCustomField1
        '
        Me.colCustomField1.FieldName = "CustomField1"
        Me.colCustomField1.Name = "colCustomField1"
        Me.colCustomField1.OptionsColumn.AllowEdit = False
        '
        'colTaskID
        '
        Me.colTaskID.FieldName = "TaskID"
        Me.colTaskID.Name = "colTaskID"
        Me.colTaskID.OptionsColumn.AllowEdit = False
        Me.colTaskID.Visible = True
        Me.colTaskID.VisibleIndex = 0
        Me.colTaskID.Width = 212
        '
        'colPriority
        '
        Me.colPriority.FieldName = "Priority"
        Me.colPriority.Name = "colPriority"
        Me.colPriority.OptionsColumn.AllowEdit = False
        '
        'colEstDownTime
        '
        Me.colEstDownTime.FieldName = "EstDownTime"
        Me.colEstDownTime.Name = "colEstDownTime"
        Me.colEstDownTime.OptionsColumn.AllowEdit = False
        '
        'colDateCreated
        '
        Me.colDateCreated.FieldName = "DateCreated"
        Me.colDateCreated.Name = "colDateCreated"
        Me.colDateCreated.OptionsColumn.AllowEdit = False
        '
        'colStartTime
        '
        Me.colStartTime.FieldName = "StartTime"
        Me.colStartTime.Name = "colStartTime"
        Me.colStartTime.OptionsColumn.AllowEdit = False
        '
        'colEndTime
        '
        Me.colEndTime.FieldName = "EndTime"
        Me.colEndTime.Name = "colEndTime"
        Me.colEndTime.OptionsColumn.AllowEdit = False
        '
        'colRecurXX
        '
        Me.colRecurXX.FieldName = "RecurXX"
        Me.colRecurXX.Name = "colRecurXX"
        Me.colRecurXX.OptionsColumn.AllowEdit = False
        '
        'colGenerateWhenDone
        '
        Me.colGenerateWhenDone.FieldName = "GenerateWhenDone"
        Me.colGenerateWhenDone.Name = "colGenerateWhenDone"
        Me.colGenerateWhenDone.OptionsColumn.AllowEdit = False
        '
        'colGenerated
        '
        Me.colGenerated.FieldName = "Generated"
        Me.colGenerated.Name = "colGenerated"
        Me.colGenerated.OptionsColumn.AllowEdit = False
        '
        'colAssetID
        '
        Me.colAssetID.FieldName = "AssetID"
        Me.colAssetID.Name = "colAssetID"
        Me.colAssetID.OptionsColumn.AllowEdit = False
        '
        'colAssetType
        '
        Me.colAssetType.FieldName = "AssetType"
        Me.colAssetType.Name = "colAssetType"
        Me.colAssetType.OptionsColumn.AllowEdit = False
        '
        'colAssetName
        '
        Me.colAssetName.FieldName = "AssetName"
        Me.colAssetName.Name = "colAssetName"
        Me.colAssetName.OptionsColumn.AllowEdit = False
        '
        'colAssign1
        '
        Me.colAssign1.FieldName = "Assign1"
        Me.colAssign1.Name = "colAssign1"
        Me.colAssign1.OptionsColumn.AllowEdit = False
        '
        'colAssign2
        '
        Me.colAssign2.FieldName = "Assign2"
        Me.colAssign2.Name = "colAssign2"
        Me.colAssign2.OptionsColumn.AllowEdit = False
        '
        'colAssign3
        '
        Me.colAssign3.FieldName = "Assign3"
        Me.colAssign3.Name = "colAssign3"
        Me.colAssign3.OptionsColumn.AllowEdit = False
        '
        'colRequester
        '
        Me.colRequester.FieldName = "Requester"
        Me.colRequester.Name = "colRequester"
        Me.colRequester.OptionsColumn.AllowEdit = False
        '
        'colRequesterEmail
        '
        Me.colRequesterEmail.FieldName = "RequesterEmail"
        Me.colRequesterEmail.Name = "colRequesterEmail"
        Me.colRequesterEmail.OptionsColumn.AllowEdit = False
        '
        'colRequesterPhone
        '
        Me.colRequesterPhone.FieldName = "RequesterPhone"
        Me.colRequesterPhone.Name = "colRequesterPhone"
        Me.colRequesterPhone.OptionsColumn.AllowEdit = False
        '
        'colClassification
        '
        Me.colClassification.FieldName = "Classification"
        Me.colClassification.Name = "colClassification"
        Me.colClassification.OptionsColumn.AllowEdit = False
        '
        'colRepairCode
        '
        Me.colRepairCode.FieldName = "RepairCode"
        Me.colRepairCode.Name = "colRepairCode"
        Me.colRepairCode.OptionsColumn.AllowEdit = False
        '
        'colAccount
        '
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        Me.colAccount.OptionsColumn.AllowEdit = False
        '
        'colProject
        '
        Me.colProject.FieldName = "Project"
        Me.colProject.Name = "colProject"
        Me.colProject.OptionsColumn.AllowEdit = False
        '
        'colRequesterSendMail
        '
        Me.colRequesterSendMail.FieldName = "RequesterSendMail"
        Me.colRequesterSendMail.Name = "colRequesterSendMail"
        Me.colRequesterSendMail.OptionsColumn.AllowEdit = False
        '
        'colAutoEmailAllow
        '
        Me.colAutoEmailAllow.FieldName = "AutoEmailAllow"
        Me.colAutoEmailAllow.Name = "colAutoEmailAllow"
        Me.colAutoEmailAllow.OptionsColumn.AllowEdit = False
        '
        'colAutoEmailSent
        '
        Me.colAutoEmailSent.FieldName = "AutoEmailSent"
        Me.colAutoEmailSent.Name = "colAutoEmailSent"
        Me.colAutoEmailSent.OptionsColumn.AllowEdit = False
        '
        'colPMMember
        '
        Me.colPMMember.FieldName = "PMMember"
        Me.colPMMember.Name = "colPMMember"
        Me.colPMMember.OptionsColumn.AllowEdit = False
        '
        'colPMGroupID
        '
        Me.colPMGroupID.FieldName = "PMGroupID"
        Me.colPMGroupID.Name = "colPMGroupID"
        Me.colPMGroupID.OptionsColumn.AllowEdit = False
        '
        'colUserCap1
        '
        Me.colUserCap1.FieldName = "UserCap1"
        Me.colUserCap1.Name = "colUserCap1"
        Me.colUserCap1.OptionsColumn.AllowEdit = False
        '
        'colUserCap2
        '
        Me.colUserCap2.FieldName = "UserCap2"
        Me.colUserCap2.Name = "colUserCap2"
        Me.colUserCap2.OptionsColumn.AllowEdit = False
        '
        'colUserVal1
        '
        Me.colUserVal1.FieldName = "UserVal1"
        Me.colUserVal1.Name = "colUserVal1"
        Me.colUserVal1.OptionsColumn.AllowEdit = False
        '
        'colUserVal2
        '
        Me.colUserVal2.FieldName = "UserVal2"
        Me.colUserVal2.Name = "colUserVal2"
        Me.colUserVal2.OptionsColumn.AllowEdit = False
        '
        'colSafetyID
        '
        Me.colSafetyID.FieldName = "SafetyID"
        Me.colSafetyID.Name = "colSafetyID"
        Me.colSafetyID.OptionsColumn.AllowEdit = False
        '
        'colComments1
        '
        Me.colComments1.FieldName = "Comments1"
        Me.colComments1.Name = "colComments1"
        Me.colComments1.OptionsColumn.AllowEdit = False
        '
        'colCompletionDate
        '
        Me.colCompletionDate.FieldName = "CompletionDate"
        Me.colCompletionDate.Name = "colCompletionDate"
        Me.colCompletionDate.OptionsColumn.AllowEdit = False
        '
        'colCompletedBy
        '
        Me.colCompletedBy.FieldName = "CompletedBy"
        Me.colCompletedBy.Name = "colCompletedBy"
        Me.colCompletedBy.OptionsColumn.AllowEdit = False
        '
        'colInspectedBy
        '
        Me.colInspectedBy.FieldName = "InspectedBy"
        Me.colInspectedBy.Name = "colInspectedBy"
        Me.colInspectedBy.OptionsColumn.AllowEdit = False
        '
        'colAuditGroupID
        '
        Me.colAuditGroupID.FieldName = "AuditGroupID"
        Me.colAuditGroupID.Name = "colAuditGroupID"
        Me.colAuditGroupID.OptionsColumn.AllowEdit = False
        '
        'colMeterValue
        '
        Me.colMeterValue.FieldName = "MeterValue"
        Me.colMeterValue.Name = "colMeterValue"
        Me.colMeterValue.OptionsColumn.AllowEdit = False
        '
        'colActualDownTime
        '
        Me.colActualDownTime.FieldName = "ActualDownTime"
        Me.colActualDownTime.Name = "colActualDownTime"
        Me.colActualDownTime.OptionsColumn.AllowEdit = False
        '
        'colNextMeter
        '
        Me.colNextMeter.FieldName = "NextMeter"
        Me.colNextMeter.Name = "colNextMeter"
        Me.colNextMeter.OptionsColumn.AllowEdit = False
        '
        'colDelays
        '
        Me.colDelays.FieldName = "Delays"
        Me.colDelays.Name = "colDelays"
        Me.colDelays.OptionsColumn.AllowEdit = False
        '
        'colHistory
        '
        Me.colHistory.FieldName = "History"
        Me.colHistory.Name = "colHistory"
        Me.colHistory.OptionsColumn.AllowEdit = False
        '
        'colCostLabor
        '
        Me.colCostLabor.FieldName = "CostLabor"
        Me.colCostLabor.Name = "colCostLabor"
        Me.colCostLabor.OptionsColumn.AllowEdit = False
        '
        'colCostContractor
        '
        Me.colCostContractor.FieldName = "CostContractor"
        Me.colCostContractor.Name = "colCostContractor"
        Me.colCostContractor.OptionsColumn.AllowEdit = False
        '
        'colCostParts
        '
        Me.colCostParts.FieldName = "CostParts"
        Me.colCostParts.Name = "colCostParts"
        Me.colCostParts.OptionsColumn.AllowEdit = False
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
        'colCostTotal
        '
        Me.colCostTotal.FieldName = "CostTotal"
        Me.colCostTotal.Name = "colCostTotal"
        Me.colCostTotal.OptionsColumn.AllowEdit = False
        '
        'colManagerID
        '
        Me.colManagerID.FieldName = "ManagerID"
        Me.colManagerID.Name = "colManagerID"
        Me.colManagerID.OptionsColumn.AllowEdit = False
        '
        'colMeterWarning
        '
        Me.colMeterWarning.FieldName = "MeterWarning"
        Me.colMeterWarning.Name = "colMeterWarning"
        Me.colMeterWarning.OptionsColumn.AllowEdit = False
        '
        'colParentID
        '
        Me.colParentID.FieldName = "ParentID"
        Me.colParentID.Name = "colParentID"
        Me.colParentID.OptionsColumn.AllowEdit = False
        '
        'colChildID
        '
        Me.colChildID.FieldName = "ChildID"
        Me.colChildID.Name = "colChildID"
        Me.colChildID.OptionsColumn.AllowEdit = False
        '
        'colVendorUID
        '
        Me.colVendorUID.FieldName = "VendorUID"
        Me.colVendorUID.Name = "colVendorUID"
        Me.colVendorUID.OptionsColumn.AllowEdit = False
        '
        'colVendorUsed
        '
        Me.colVendorUsed.FieldName = "VendorUsed"
        Me.colVendorUsed.Name = "colVendorUsed"
        Me.colVendorUsed.OptionsColumn.AllowEdit = False
        '
        'colVendorAutoMail
        '
        Me.colVendorAutoMail.FieldName = "VendorAutoMail"
        Me.colVendorAutoMail.Name = "colVendorAutoMail"
        Me.colVendorAutoMail.OptionsColumn.AllowEdit = False
        '
        'colPercentDone
        '
        Me.colPercentDone.FieldName = "PercentDone"
        Me.colPercentDone.Name = "colPercentDone"
        Me.colPercentDone.OptionsColumn.AllowEdit = False
        '
        'colEmailList
        '
        Me.colEmailList.FieldName = "EmailList"
        Me.colEmailList.Name = "colEmailList"
        Me.colEmailList.OptionsColumn.AllowEdit = False
        '
        'colEmailManager
        '
        Me.colEmailManager.FieldName = "EmailManager"
        Me.colEmailManager.Name = "colEmailManager"
        Me.colEmailManager.OptionsColumn.AllowEdit = False
        '
        'colBarcode
        '
        Me.colBarcode.FieldName = "Barcode"
        Me.colBarcode.Name = "colBarcode"
        Me.colBarcode.OptionsColumn.AllowEdit = False
        '
        'colRecurranceInfo
        '
        Me.colRecurranceInfo.FieldName = "RecurranceInfo"
        Me.colRecurranceInfo.Name = "colRecurranceInfo"
        Me.colRecurranceInfo.OptionsColumn.AllowEdit = False
        '
        'colNewNoticeSent
        '
        Me.colNewNoticeSent.FieldName = "NewNoticeSent"
        Me.colNewNoticeSent.Name = "colNewNoticeSent"
        Me.colNewNoticeSent.OptionsColumn.AllowEdit = False
        '
        'colDoneSent
        '
        Me.colDoneSent.FieldName = "DoneSent"
        Me.colDoneSent.Name = "colDoneSent"
        Me.colDoneSent.OptionsColumn.AllowEdit = False
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.Images = Me.smallImages
        Me.BarManager1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.rbGridPrint, Me.rbGridSave, Me.rbGridReset})
        Me.BarManager1.MaxItemId = 3
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(602, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 506)
        Me.barDockControlBottom.Size = New System.Drawing.Size(602, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 506)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(602, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 506)
        '
        'smallImages
        '
        Me.smallImages.ImageStream = CType(resources.GetObject("smallImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.smallImages.TransparentColor = System.Drawing.Color.Transparent
        Me.smallImages.Images.SetKeyName(0, "table_reset16h.png")
        Me.smallImages.Images.SetKeyName(1, "table_save16h.png")
        Me.smallImages.Images.SetKeyName(2, "tablePrint16.png")
        '
        'rbGridPrint
        '
        Me.rbGridPrint.Caption = "Print Lookup Grid"
        Me.rbGridPrint.Id = 0
        Me.rbGridPrint.ImageIndex = 2
        Me.rbGridPrint.Name = "rbGridPrint"
        '
        'rbGridSave
        '
        Me.rbGridSave.Caption = "Save Grid Layout"
        Me.rbGridSave.Id = 1
        Me.rbGridSave.ImageIndex = 1
        Me.rbGridSave.Name = "rbGridSave"
        '
        'rbGridReset
        '
        Me.rbGridReset.Caption = "Reset Grid Layout"
        Me.rbGridReset.Id = 2
        Me.rbGridReset.ImageIndex = 0
        Me.rbGridReset.Name = "rbGridReset"
        '
        'EmgPhoneTextBox
        '
        Me.EmgPhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "EmgPhone", True))
        Me.EmgPhoneTextBox.Location = New System.Drawing.Point(394, 33)
        Me.EmgPhoneTextBox.Name = "EmgPhoneTextBox"
        Me.EmgPhoneTextBox.Size = New System.Drawing.Size(145, 21)
        Me.EmgPhoneTextBox.TabIndex = 3
        '
        'bsEmployees
        '
        Me.bsEmployees.DataMember = "Employees"
        Me.bsEmployees.DataSource = Me.MainDemoDataSet
        '
        'MainDemoDataSet
        '
        Me.MainDemoDataSet.DataSetName = "MainDemoDataSet"
        Me.MainDemoDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MCMainDataSet
        '
        Me.MCMainDataSet.DataSetName = "MCMainDataSet"
        Me.MCMainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'EmgContactTextBox
        '
        Me.EmgContactTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "EmgContact", True))
        Me.EmgContactTextBox.Location = New System.Drawing.Point(100, 33)
        Me.EmgContactTextBox.Name = "EmgContactTextBox"
        Me.EmgContactTextBox.Size = New System.Drawing.Size(167, 21)
        Me.EmgContactTextBox.TabIndex = 1
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(EmgPhoneLabel)
        Me.GroupControl2.Controls.Add(Me.EmgPhoneTextBox)
        Me.GroupControl2.Controls.Add(EmgContactLabel)
        Me.GroupControl2.Controls.Add(Me.EmgContactTextBox)
        Me.GroupControl2.Location = New System.Drawing.Point(16, 270)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(554, 67)
        Me.GroupControl2.TabIndex = 1
        Me.GroupControl2.Text = "Emergency Contact Information"
        '
        'tabDetails
        '
        Me.tabDetails.AutoScroll = True
        Me.tabDetails.Controls.Add(Me.GroupControl2)
        Me.tabDetails.Controls.Add(Me.GroupControl1)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Size = New System.Drawing.Size(582, 341)
        Me.tabDetails.Text = "Details"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.ckActive)
        Me.GroupControl1.Controls.Add(Me.cboCrew)
        Me.GroupControl1.Controls.Add(Me.cboJobTitle)
        Me.GroupControl1.Controls.Add(Me.btnAutoReference)
        Me.GroupControl1.Controls.Add(Me.btnCheckReference)
        Me.GroupControl1.Controls.Add(ReferenceLabel)
        Me.GroupControl1.Controls.Add(Me.txtReference)
        Me.GroupControl1.Controls.Add(PayRateLabel)
        Me.GroupControl1.Controls.Add(Me.PayRateTextBox)
        Me.GroupControl1.Controls.Add(EmailLabel)
        Me.GroupControl1.Controls.Add(Me.EmailTextBox)
        Me.GroupControl1.Controls.Add(CrewLabel)
        Me.GroupControl1.Controls.Add(MobilePhoneLabel)
        Me.GroupControl1.Controls.Add(Me.MobilePhoneTextBox)
        Me.GroupControl1.Controls.Add(OfficeExtLabel)
        Me.GroupControl1.Controls.Add(Me.OfficeExtTextBox)
        Me.GroupControl1.Controls.Add(OfficePhoneLabel)
        Me.GroupControl1.Controls.Add(Me.OfficePhoneTextBox)
        Me.GroupControl1.Controls.Add(JobTitleLabel)
        Me.GroupControl1.Controls.Add(NameLabel)
        Me.GroupControl1.Controls.Add(Me.txtName)
        Me.GroupControl1.Location = New System.Drawing.Point(13, 3)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(557, 263)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "Employee Details"
        '
        'ckActive
        '
        Me.ckActive.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmployees, "Inactive", True))
        Me.ckActive.Location = New System.Drawing.Point(415, 195)
        Me.ckActive.Name = "ckActive"
        Me.ckActive.Properties.Caption = "Inactive"
        Me.ckActive.Size = New System.Drawing.Size(99, 15)
        Me.ckActive.TabIndex = 24
        '
        'cboCrew
        '
        Me.cboCrew.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Crew", True))
        Me.cboCrew.Location = New System.Drawing.Point(417, 73)
        Me.cboCrew.Name = "cboCrew"
        Me.cboCrew.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCrew.Size = New System.Drawing.Size(105, 20)
        Me.cboCrew.TabIndex = 23
        '
        'cboJobTitle
        '
        Me.cboJobTitle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Title", True))
        Me.cboJobTitle.Location = New System.Drawing.Point(103, 71)
        Me.cboJobTitle.Name = "cboJobTitle"
        Me.cboJobTitle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboJobTitle.Size = New System.Drawing.Size(165, 20)
        Me.cboJobTitle.TabIndex = 22
        '
        'btnAutoReference
        '
        Me.btnAutoReference.Location = New System.Drawing.Point(275, 106)
        Me.btnAutoReference.Name = "btnAutoReference"
        Me.btnAutoReference.Size = New System.Drawing.Size(42, 17)
        Me.btnAutoReference.TabIndex = 11
        Me.btnAutoReference.Text = "Auto"
        '
        'btnCheckReference
        '
        Me.btnCheckReference.Location = New System.Drawing.Point(227, 106)
        Me.btnCheckReference.Name = "btnCheckReference"
        Me.btnCheckReference.Size = New System.Drawing.Size(42, 17)
        Me.btnCheckReference.TabIndex = 10
        Me.btnCheckReference.Text = "Check"
        '
        'txtReference
        '
        Me.txtReference.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Reference", True))
        Me.txtReference.Location = New System.Drawing.Point(102, 103)
        Me.txtReference.Name = "txtReference"
        Me.txtReference.Size = New System.Drawing.Size(114, 21)
        Me.txtReference.TabIndex = 9
        '
        'PayRateTextBox
        '
        Me.PayRateTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "PayRate", True))
        Me.PayRateTextBox.Location = New System.Drawing.Point(102, 231)
        Me.PayRateTextBox.Name = "PayRateTextBox"
        Me.PayRateTextBox.Size = New System.Drawing.Size(100, 21)
        Me.PayRateTextBox.TabIndex = 21
        '
        'EmailTextBox
        '
        Me.EmailTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "EMail", True))
        Me.EmailTextBox.Location = New System.Drawing.Point(102, 196)
        Me.EmailTextBox.Name = "EmailTextBox"
        Me.EmailTextBox.Size = New System.Drawing.Size(167, 21)
        Me.EmailTextBox.TabIndex = 19
        '
        'MobilePhoneTextBox
        '
        Me.MobilePhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "MobilePhone", True))
        Me.MobilePhoneTextBox.Location = New System.Drawing.Point(102, 166)
        Me.MobilePhoneTextBox.Name = "MobilePhoneTextBox"
        Me.MobilePhoneTextBox.Size = New System.Drawing.Size(167, 21)
        Me.MobilePhoneTextBox.TabIndex = 17
        '
        'OfficeExtTextBox
        '
        Me.OfficeExtTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "OfficeExt", True))
        Me.OfficeExtTextBox.Location = New System.Drawing.Point(417, 129)
        Me.OfficeExtTextBox.Name = "OfficeExtTextBox"
        Me.OfficeExtTextBox.Size = New System.Drawing.Size(100, 21)
        Me.OfficeExtTextBox.TabIndex = 15
        '
        'OfficePhoneTextBox
        '
        Me.OfficePhoneTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "OfficePhone", True))
        Me.OfficePhoneTextBox.Location = New System.Drawing.Point(102, 132)
        Me.OfficePhoneTextBox.Name = "OfficePhoneTextBox"
        Me.OfficePhoneTextBox.Size = New System.Drawing.Size(167, 21)
        Me.OfficePhoneTextBox.TabIndex = 13
        '
        'txtName
        '
        Me.txtName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Name", True))
        Me.txtName.Location = New System.Drawing.Point(102, 39)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(167, 21)
        Me.txtName.TabIndex = 1
        '
        'colOfficeExt
        '
        Me.colOfficeExt.FieldName = "OfficeExt"
        Me.colOfficeExt.Name = "colOfficeExt"
        Me.colOfficeExt.OptionsColumn.AllowEdit = False
        '
        'colOfficePhone
        '
        Me.colOfficePhone.FieldName = "OfficePhone"
        Me.colOfficePhone.Name = "colOfficePhone"
        Me.colOfficePhone.OptionsColumn.AllowEdit = False
        '
        'colSecurity
        '
        Me.colSecurity.FieldName = "Security"
        Me.colSecurity.Name = "colSecurity"
        Me.colSecurity.OptionsColumn.AllowEdit = False
        '
        'colReason
        '
        Me.colReason.FieldName = "Reason"
        Me.colReason.Name = "colReason"
        Me.colReason.OptionsColumn.AllowEdit = False
        '
        'colTermDate
        '
        Me.colTermDate.FieldName = "TermDate"
        Me.colTermDate.Name = "colTermDate"
        Me.colTermDate.OptionsColumn.AllowEdit = False
        '
        'colRehire
        '
        Me.colRehire.FieldName = "Rehire"
        Me.colRehire.Name = "colRehire"
        Me.colRehire.OptionsColumn.AllowEdit = False
        '
        'colResume
        '
        Me.colResume.FieldName = "Resume"
        Me.colResume.Name = "colResume"
        Me.colResume.OptionsColumn.AllowEdit = False
        '
        'colInactive
        '
        Me.colInactive.FieldName = "Inactive"
        Me.colInactive.Name = "colInactive"
        Me.colInactive.OptionsColumn.AllowEdit = False
        '
        'colEMail
        '
        Me.colEMail.FieldName = "EMail"
        Me.colEMail.Name = "colEMail"
        Me.colEMail.OptionsColumn.AllowEdit = False
        Me.colEMail.Visible = True
        Me.colEMail.VisibleIndex = 3
        Me.colEMail.Width = 139
        '
        'colCharges
        '
        Me.colCharges.FieldName = "Charges"
        Me.colCharges.Name = "colCharges"
        Me.colCharges.OptionsColumn.AllowEdit = False
        '
        'colJobClass
        '
        Me.colJobClass.FieldName = "JobClass"
        Me.colJobClass.Name = "colJobClass"
        Me.colJobClass.OptionsColumn.AllowEdit = False
        '
        'colUser8
        '
        Me.colUser8.FieldName = "User8"
        Me.colUser8.Name = "colUser8"
        Me.colUser8.OptionsColumn.AllowEdit = False
        '
        'colUser7
        '
        Me.colUser7.FieldName = "User7"
        Me.colUser7.Name = "colUser7"
        Me.colUser7.OptionsColumn.AllowEdit = False
        '
        'colUser6
        '
        Me.colUser6.FieldName = "User6"
        Me.colUser6.Name = "colUser6"
        Me.colUser6.OptionsColumn.AllowEdit = False
        '
        'colUser5
        '
        Me.colUser5.FieldName = "User5"
        Me.colUser5.Name = "colUser5"
        Me.colUser5.OptionsColumn.AllowEdit = False
        '
        'colUser4
        '
        Me.colUser4.FieldName = "User4"
        Me.colUser4.Name = "colUser4"
        Me.colUser4.OptionsColumn.AllowEdit = False
        '
        'colUser3
        '
        Me.colUser3.FieldName = "User3"
        Me.colUser3.Name = "colUser3"
        Me.colUser3.OptionsColumn.AllowEdit = False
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
        'colMechCnt
        '
        Me.colMechCnt.FieldName = "MechCnt"
        Me.colMechCnt.Name = "colMechCnt"
        Me.colMechCnt.OptionsColumn.AllowEdit = False
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.lblDBPath)
        Me.PanelControl2.Controls.Add(Me.lblEmployee)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PanelControl2.Location = New System.Drawing.Point(0, 484)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(602, 22)
        Me.PanelControl2.TabIndex = 52
        '
        'lblEmployee
        '
        Me.lblEmployee.AutoSize = True
        Me.lblEmployee.Location = New System.Drawing.Point(10, 5)
        Me.lblEmployee.Name = "lblEmployee"
        Me.lblEmployee.Size = New System.Drawing.Size(97, 13)
        Me.lblEmployee.TabIndex = 0
        Me.lblEmployee.Text = "No Current Record"
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(10, 54)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedTabPage = Me.tabLookup
        Me.TabControl1.Size = New System.Drawing.Size(588, 369)
        Me.TabControl1.TabIndex = 47
        Me.TabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabLookup, Me.tabDetails, Me.tabSchedule})
        '
        'tabLookup
        '
        Me.tabLookup.Controls.Add(Me.gridEmployees)
        Me.tabLookup.Name = "tabLookup"
        Me.tabLookup.Size = New System.Drawing.Size(582, 341)
        Me.tabLookup.Text = "Lookup"
        '
        'gridEmployees
        '
        Me.gridEmployees.DataSource = Me.bsEmployees
        Me.gridEmployees.Dock = System.Windows.Forms.DockStyle.Fill
        Me.gridEmployees.Location = New System.Drawing.Point(0, 0)
        Me.gridEmployees.MainView = Me.GridView1
        Me.gridEmployees.Name = "gridEmployees"
        Me.gridEmployees.Size = New System.Drawing.Size(582, 341)
        Me.gridEmployees.TabIndex = 0
        Me.gridEmployees.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMechCnt, Me.colName, Me.colTitle, Me.colHomePhone, Me.colPager, Me.colCellPhone, Me.colAddress1, Me.colAddress2, Me.colCity, Me.colState, Me.colZipCode, Me.colEmgContact, Me.colEmgPhone, Me.colMType, Me.colMemo, Me.colPicture, Me.colReference, Me.colHireDate, Me.colStatus, Me.colRelation, Me.colCrew, Me.colPayRate, Me.colDOB, Me.colSSNo, Me.colSex, Me.colMaritalStatus, Me.colUser1, Me.colUser2, Me.colUser3, Me.colUser4, Me.colUser5, Me.colUser6, Me.colUser7, Me.colUser8, Me.colJobClass, Me.colCharges, Me.colEMail, Me.colInactive, Me.colResume, Me.colRehire, Me.colTermDate, Me.colReason, Me.colSecurity, Me.colOfficePhone, Me.colOfficeExt})
        Me.GridView1.GridControl = Me.gridEmployees
        Me.GridView1.Name = "GridView1"
        '
        'GridPopupMenu
        '
        Me.GridPopupMenu.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridSave), New DevExpress.XtraBars.LinkPersistInfo(Me.rbGridReset)})
        Me.GridPopupMenu.Manager = Me.BarManager1
        Me.GridPopupMenu.Name = "GridPopupMenu"
        '
        'dataEmployees
        '
        Me.dataEmployees.DataSource = Me.bsEmployees
        Me.dataEmployees.Location = New System.Drawing.Point(12, 437)
        Me.dataEmployees.Name = "dataEmployees"
        Me.dataEmployees.Size = New System.Drawing.Size(247, 24)
        Me.dataEmployees.TabIndex = 48
        Me.dataEmployees.Text = "DataNavigator1"
        Me.dataEmployees.TextLocation = DevExpress.XtraEditors.NavigatorButtonsTextLocation.End
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label1.ImageIndex = 2
        Me.Label1.ImageList = Me.LargeImages
        Me.Label1.Location = New System.Drawing.Point(20, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(302, 29)
        Me.Label1.TabIndex = 51
        Me.Label1.Text = "      Employees Database"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(1, "CompleteOK2_32h.png")
        Me.LargeImages.Images.SetKeyName(2, "Employees2_32h.png")
        '
        'ckFilterRow
        '
        Me.ckFilterRow.Location = New System.Drawing.Point(466, 26)
        Me.ckFilterRow.Name = "ckFilterRow"
        Me.ckFilterRow.Properties.Caption = "Show Filter Row"
        Me.ckFilterRow.Size = New System.Drawing.Size(116, 15)
        Me.ckFilterRow.TabIndex = 54
        '
        'btnAccept
        '
        Me.btnAccept.ImageIndex = 1
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(361, 429)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(99, 32)
        Me.btnAccept.TabIndex = 49
        Me.btnAccept.Text = "Select"
        '
        'ckActiveOnly
        '
        Me.ckActiveOnly.Location = New System.Drawing.Point(353, 26)
        Me.ckActiveOnly.Name = "ckActiveOnly"
        Me.ckActiveOnly.Properties.Caption = "Active Only"
        Me.ckActiveOnly.Size = New System.Drawing.Size(107, 15)
        Me.ckActiveOnly.TabIndex = 53
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 0
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(483, 429)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(99, 32)
        Me.btnCancel.TabIndex = 50
        Me.btnCancel.Text = "Cancel"
        '
        'WorkOrdersTableAdapter
        '
        Me.WorkOrdersTableAdapter.ClearBeforeFill = True
        '
        'taEmployees
        '
        Me.taEmployees.ClearBeforeFill = True
        '
        'lblDBPath
        '
        Me.lblDBPath.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDBPath.AutoSize = True
        Me.lblDBPath.Location = New System.Drawing.Point(570, 2)
        Me.lblDBPath.Name = "lblDBPath"
        Me.lblDBPath.Size = New System.Drawing.Size(20, 13)
        Me.lblDBPath.TabIndex = 1
        Me.lblDBPath.Text = "DB"
        '
        'frmSelMechanic
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(602, 506)
        Me.ControlBox = False
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.dataEmployees)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ckFilterRow)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.ckActiveOnly)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "frmSelMechanic"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Employee Lookup"
        Me.tabSchedule.ResumeLayout(False)
        CType(Me.gridWOs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsWorkOrders, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCWorkDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MainDemoDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        Me.tabDetails.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.ckActive.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCrew.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboJobTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.TabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tabLookup.ResumeLayout(False)
        CType(Me.gridEmployees, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridPopupMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckFilterRow.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ckActiveOnly.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
