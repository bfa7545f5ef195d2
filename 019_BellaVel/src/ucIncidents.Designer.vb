Partial Class ucIncidents
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucIncidents))
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu()
        Me.rmPrintOptions = New DevExpress.XtraBars.BarSubItem()
        Me.rbPrintIncident = New DevExpress.XtraBars.BarButtonItem()
        Me.rbQuicKAssignPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPrintPreview = New DevExpress.XtraBars.BarButtonItem()
        Me.smallImages = New System.Windows.Forms.ImageList()
        Me.rbAddNew = New DevExpress.XtraBars.BarButtonItem()
        Me.rbSaveChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMoveFirst = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMovePrevious = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMoveNext = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMoveLast = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBAddNew = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBPostChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBCancelChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.rbCreateWO = New DevExpress.XtraBars.BarButtonItem()
        Me.rbWorkersComp = New DevExpress.XtraBars.BarButtonItem()
        Me.rbEmployeeReport = New DevExpress.XtraBars.BarButtonItem()
        Me.rbWitnessReports = New DevExpress.XtraBars.BarButtonItem()
        Me.lblRecordxOFx = New DevExpress.XtraBars.BarStaticItem()
        Me.lblCurrentRecord = New DevExpress.XtraBars.BarStaticItem()
        Me.rbFilterWizard = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDefaultSort = New DevExpress.XtraBars.BarButtonItem()
        Me.rbReportWizard = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRptIncidentFields = New DevExpress.XtraBars.BarButtonItem()
        Me.rbFind = New DevExpress.XtraBars.BarButtonItem()
        Me.rbExit = New DevExpress.XtraBars.BarButtonItem()
        Me.rmGridOptions = New DevExpress.XtraBars.BarSubItem()
        Me.rbGridPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGridSave = New DevExpress.XtraBars.BarButtonItem()
        Me.rbGridReset = New DevExpress.XtraBars.BarButtonItem()
        Me.rmHelp = New DevExpress.XtraBars.BarSubItem()
        Me.rbHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.rbBrowseHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.largeImages = New System.Windows.Forms.ImageList()
        Me.rpHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgRecords = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgPrintOptions = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgOptions = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgSupport = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgFilters = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgFind = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgExit = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rpReports = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgRptWizard = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgRptFields = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.TabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.tabLookup = New DevExpress.XtraTab.XtraTabPage()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.ckShowGrouping = New DevExpress.XtraEditors.CheckEdit()
        Me.ckFilterRow = New DevExpress.XtraEditors.CheckEdit()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.bsIncidents = New System.Windows.Forms.BindingSource()
        Me.ObmeRelDataSet = New BellaVel.ObmeRelDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colIncidentID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmployName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmployID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmployRef = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSex = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colShift = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobTitle = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAge = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHireDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIncType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.IncTypes = New System.Windows.Forms.ImageList()
        Me.colIncDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIncTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDateReported = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTreatmentType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWorkStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInjuries = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEstCosts = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNatureDamage = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEquipID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEquipName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocation = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWitness = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMadeAssignment = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobProcedures = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colJobInstructions = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colServerity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colProbability = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRootCause = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTreatmentProvided = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colImmediateCause = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBasicCause = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCorrectiveAction = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSafetyReview = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvestigatedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colInvestDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSupervisor = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSuperDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmployee = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEmployDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCoordinator = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCoordDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlantManager = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colManagerDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWorkID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCaseID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCaseNo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDaysLost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNotes = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.tabDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl1 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnEditDetails = New DevExpress.XtraEditors.SimpleButton()
        Me.txtIncTime = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.txtDetails = New DevExpress.XtraEditors.MemoEdit()
        Me.txtWitness = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtLocation = New DevExpress.XtraEditors.TextEdit()
        Me.CalcEstCosts = New DevExpress.XtraEditors.CalcEdit()
        Me.txtNatureDamage = New DevExpress.XtraEditors.TextEdit()
        Me.txtEquipment = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtInjuries = New DevExpress.XtraEditors.ButtonEdit()
        Me.cboWorkStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboTreatment = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.dateReported = New DevExpress.XtraEditors.DateEdit()
        Me.dateIncident = New DevExpress.XtraEditors.DateEdit()
        Me.cboIncidentType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnEmployeeLookup = New DevExpress.XtraEditors.SimpleButton()
        Me.txtAge = New DevExpress.XtraEditors.TextEdit()
        Me.txtPosition = New DevExpress.XtraEditors.ButtonEdit()
        Me.txtShift = New DevExpress.XtraEditors.TextEdit()
        Me.cboSex = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtReference = New DevExpress.XtraEditors.TextEdit()
        Me.txtEmployeeName = New DevExpress.XtraEditors.TextEdit()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.groupEmployee = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblEmployeeName = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblReference = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblSex = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblShift = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblPosition = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblAge = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem1 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.groupIncidentDetails = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblIncidentType = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDateIncident = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblDateReported = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblTreatment = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblWorkStatus = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblInjuries = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblEquipment = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblNatureDamage = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblEstCosts = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblLocation = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblWitness = New DevExpress.XtraLayout.LayoutControlItem()
        Me.txtTime = New DevExpress.XtraLayout.LayoutControlItem()
        Me.groupDetails = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem6 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblIncidentDetails = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem9 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem6 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.tabGeneral = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl2 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnEditTreatment = New DevExpress.XtraEditors.SimpleButton()
        Me.btnRootCause = New DevExpress.XtraEditors.SimpleButton()
        Me.cboRecurrance = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboLossProtential = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblMedTreatment = New DevExpress.XtraEditors.LabelControl()
        Me.txtTreatment = New DevExpress.XtraEditors.MemoEdit()
        Me.btnMadeAssignment = New DevExpress.XtraEditors.SimpleButton()
        Me.lblAssignment = New DevExpress.XtraEditors.LabelControl()
        Me.txtMadeAssignment = New DevExpress.XtraEditors.TextEdit()
        Me.lblProcedures = New DevExpress.XtraEditors.LabelControl()
        Me.cboProcedures = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.txtWorkInstructions = New DevExpress.XtraEditors.TextEdit()
        Me.lblInstructions = New DevExpress.XtraEditors.LabelControl()
        Me.cboRootCause = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.groupJobProcedures = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblJob = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem5 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem2 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.EmptySpaceItem3 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.LayoutControlItem8 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem7 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem4 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.groupTreatment = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblMedical = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem10 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem16 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem7 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.groupRisk = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblLossProtential = New DevExpress.XtraLayout.LayoutControlItem()
        Me.lblRecurrance = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem5 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.groupRootCause = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblRootCause = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem11 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.spaceRootCause = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.tabCauses = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl3 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnEditBasicCause = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEditImmediate = New DevExpress.XtraEditors.SimpleButton()
        Me.lblBasic = New DevExpress.XtraEditors.LabelControl()
        Me.txtBasicCauses = New DevExpress.XtraEditors.MemoEdit()
        Me.lblImmediate = New DevExpress.XtraEditors.LabelControl()
        Me.txtImmediateCause = New DevExpress.XtraEditors.MemoEdit()
        Me.LayoutControlGroup4 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.groupImmediateCause = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblImmediateCause = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem12 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem17 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem8 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.groupBasicCauses = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblBCauses = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem13 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem18 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem9 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.tabAction = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControl4 = New DevExpress.XtraLayout.LayoutControl()
        Me.btnEditReview = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEditCorrective = New DevExpress.XtraEditors.SimpleButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtHealthReview = New DevExpress.XtraEditors.MemoEdit()
        Me.lblCorrective = New DevExpress.XtraEditors.LabelControl()
        Me.txtCorrective = New DevExpress.XtraEditors.MemoEdit()
        Me.LayoutControlGroup5 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.groupCorrectiveAction = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItem14 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem15 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem20 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem10 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.groupReview = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.lblHSReview = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem19 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItem21 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.EmptySpaceItem11 = New DevExpress.XtraLayout.EmptySpaceItem()
        Me.tabInvestigation = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.dateManager = New DevExpress.XtraEditors.DateEdit()
        Me.btnManager = New DevExpress.XtraEditors.SimpleButton()
        Me.txtManager = New DevExpress.XtraEditors.TextEdit()
        Me.lblManager = New DevExpress.XtraEditors.LabelControl()
        Me.dateCoordinator = New DevExpress.XtraEditors.DateEdit()
        Me.btnCoordinator = New DevExpress.XtraEditors.SimpleButton()
        Me.txtCoordinator = New DevExpress.XtraEditors.TextEdit()
        Me.lblCoordinator = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit3 = New DevExpress.XtraEditors.DateEdit()
        Me.btnEmployee = New DevExpress.XtraEditors.SimpleButton()
        Me.txtEmployee = New DevExpress.XtraEditors.TextEdit()
        Me.lblEmployee = New DevExpress.XtraEditors.LabelControl()
        Me.dateLeader = New DevExpress.XtraEditors.DateEdit()
        Me.btnTeamLeader = New DevExpress.XtraEditors.SimpleButton()
        Me.txtTeamLeader = New DevExpress.XtraEditors.TextEdit()
        Me.lblLeader = New DevExpress.XtraEditors.LabelControl()
        Me.dateInvestigated = New DevExpress.XtraEditors.DateEdit()
        Me.btnInvestigated = New DevExpress.XtraEditors.SimpleButton()
        Me.txtInvestigated = New DevExpress.XtraEditors.TextEdit()
        Me.lblInvestgatedBy = New DevExpress.XtraEditors.LabelControl()
        Me.tabAttachments = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.dataAttachments = New DevExpress.XtraEditors.DataNavigator()
        Me.bsAttachments = New System.Windows.Forms.BindingSource()
        Me.btnOpenLink = New DevExpress.XtraEditors.SimpleButton()
        Me.btnEditLink = New DevExpress.XtraEditors.SimpleButton()
        Me.gridAttachments = New DevExpress.XtraGrid.GridControl()
        Me.GridView2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAttachID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParentID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLink = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModule = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAttType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.taIncidents = New BellaVel.ObmeRelDataSetTableAdapters.IncidentsTableAdapter()
        Me.taAttachments = New BellaVel.ObmeRelDataSetTableAdapters.AttachmentsTableAdapter()
        Me.GridPopupMenu = New DevExpress.XtraBars.PopupMenu()
        Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.tabLookup.SuspendLayout()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.ckShowGrouping.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ckFilterRow.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsIncidents, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDetails.SuspendLayout()
        CType(Me.LayoutControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl1.SuspendLayout()
        CType(Me.txtIncTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtDetails.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWitness.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CalcEstCosts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtNatureDamage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEquipment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInjuries.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboWorkStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTreatment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateReported.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateReported.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateIncident.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateIncident.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboIncidentType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPosition.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShift.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSex.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReference.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmployeeName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupEmployee, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEmployeeName, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblReference, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblSex, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblShift, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblPosition, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblAge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupIncidentDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIncidentType, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDateIncident, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblDateReported, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblTreatment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWorkStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblInjuries, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEquipment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblNatureDamage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblEstCosts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLocation, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblWitness, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblIncidentDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem6, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabGeneral.SuspendLayout()
        CType(Me.LayoutControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl2.SuspendLayout()
        CType(Me.cboRecurrance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboLossProtential.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTreatment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtMadeAssignment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboProcedures.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWorkInstructions.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboRootCause.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupJobProcedures, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblJob, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupTreatment, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblMedical, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupRisk, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblLossProtential, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRecurrance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupRootCause, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblRootCause, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spaceRootCause, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCauses.SuspendLayout()
        CType(Me.LayoutControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl3.SuspendLayout()
        CType(Me.txtBasicCauses.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtImmediateCause.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupImmediateCause, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblImmediateCause, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupBasicCauses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblBCauses, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAction.SuspendLayout()
        CType(Me.LayoutControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControl4.SuspendLayout()
        CType(Me.txtHealthReview.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCorrective.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlGroup5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupCorrectiveAction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupReview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.lblHSReview, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItem21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EmptySpaceItem11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabInvestigation.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.dateManager.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateManager.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtManager.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateCoordinator.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateCoordinator.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCoordinator.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit3.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmployee.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateLeader.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateLeader.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtTeamLeader.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateInvestigated.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateInvestigated.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtInvestigated.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAttachments.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.bsAttachments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.gridAttachments, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridPopupMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ApplicationButtonDropDownControl = Me.ApplicationMenu1
        Me.RibbonControl1.ApplicationButtonText = Nothing
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.smallImages
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.rbAddNew, Me.rbSaveChanges, Me.rbDBMoveFirst, Me.rbDBMovePrevious, Me.rbDBMoveNext, Me.rbDBMoveLast, Me.rbDBAddNew, Me.rbDBDelete, Me.rbDBPostChanges, Me.rbDBCancelChanges, Me.rbCreateWO, Me.rbWorkersComp, Me.rbEmployeeReport, Me.rbWitnessReports, Me.lblRecordxOFx, Me.lblCurrentRecord, Me.rbPrintIncident, Me.rbQuicKAssignPrint, Me.rbPrintPreview, Me.rmPrintOptions, Me.rbFilterWizard, Me.rbDefaultSort, Me.rbReportWizard, Me.rbRptIncidentFields, Me.rbFind, Me.rbExit, Me.rmGridOptions, Me.rbGridPrint, Me.rbGridSave, Me.rbGridReset, Me.rmHelp, Me.rbHelp, Me.rbBrowseHelp})
        Me.RibbonControl1.LargeImages = Me.largeImages
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 34
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.PageHeaderItemLinks.Add(Me.rmHelp)
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpHome, Me.rpReports})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.Size = New System.Drawing.Size(1000, 142)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveFirst)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMovePrevious)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveNext)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveLast)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBAddNew, True)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBDelete)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBPostChanges, True)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBCancelChanges)
        '
        'ApplicationMenu1
        '
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmPrintOptions)
        Me.ApplicationMenu1.Name = "ApplicationMenu1"
        Me.ApplicationMenu1.Ribbon = Me.RibbonControl1
        '
        'rmPrintOptions
        '
        Me.rmPrintOptions.Caption = "Print Options"
        Me.rmPrintOptions.Description = "Provides various print options"
        Me.rmPrintOptions.Id = 20
        Me.rmPrintOptions.LargeImageIndex = 7
        Me.rmPrintOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintIncident), New DevExpress.XtraBars.LinkPersistInfo(Me.rbQuicKAssignPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintPreview)})
        Me.rmPrintOptions.Name = "rmPrintOptions"
        '
        'rbPrintIncident
        '
        Me.rbPrintIncident.Caption = "Print Incident"
        Me.rbPrintIncident.Description = "Select a printer, number of copies, and other options prior to printing"
        Me.rbPrintIncident.Id = 17
        Me.rbPrintIncident.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P)
        Me.rbPrintIncident.LargeImageIndex = 14
        Me.rbPrintIncident.Name = "rbPrintIncident"
        '
        'rbQuicKAssignPrint
        '
        Me.rbQuicKAssignPrint.Caption = "QuicKAssign Print"
        Me.rbQuicKAssignPrint.Id = 18
        Me.rbQuicKAssignPrint.LargeImageIndex = 9
        Me.rbQuicKAssignPrint.Name = "rbQuicKAssignPrint"
        '
        'rbPrintPreview
        '
        Me.rbPrintPreview.Caption = "Print Preview"
        Me.rbPrintPreview.Description = "Allows you to preview the document prior to printing"
        Me.rbPrintPreview.Id = 19
        Me.rbPrintPreview.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F2)
        Me.rbPrintPreview.LargeImageIndex = 8
        Me.rbPrintPreview.Name = "rbPrintPreview"
        '
        'smallImages
        '
        Me.smallImages.ImageStream = CType(resources.GetObject("smallImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.smallImages.TransparentColor = System.Drawing.Color.Transparent
        Me.smallImages.Images.SetKeyName(0, "cancel16_h.png")
        Me.smallImages.Images.SetKeyName(1, "delete16_h.png")
        Me.smallImages.Images.SetKeyName(2, "first16_h.png")
        Me.smallImages.Images.SetKeyName(3, "insert16_h.png")
        Me.smallImages.Images.SetKeyName(4, "last16_h.png")
        Me.smallImages.Images.SetKeyName(5, "next16_h.png")
        Me.smallImages.Images.SetKeyName(6, "post16_h.png")
        Me.smallImages.Images.SetKeyName(7, "previous16_h.png")
        Me.smallImages.Images.SetKeyName(8, "table_reset16h.png")
        Me.smallImages.Images.SetKeyName(9, "table_save16h.png")
        Me.smallImages.Images.SetKeyName(10, "tablePrint16h.png")
        Me.smallImages.Images.SetKeyName(11, "_Help_16h.png")
        Me.smallImages.Images.SetKeyName(12, "_Help16h.png")
        '
        'rbAddNew
        '
        Me.rbAddNew.Caption = "Add New"
        Me.rbAddNew.Id = 1
        Me.rbAddNew.LargeImageIndex = 0
        Me.rbAddNew.Name = "rbAddNew"
        '
        'rbSaveChanges
        '
        Me.rbSaveChanges.Caption = "Save Changes"
        Me.rbSaveChanges.Id = 2
        Me.rbSaveChanges.LargeImageIndex = 1
        Me.rbSaveChanges.Name = "rbSaveChanges"
        '
        'rbDBMoveFirst
        '
        Me.rbDBMoveFirst.Caption = "Move First"
        Me.rbDBMoveFirst.Id = 3
        Me.rbDBMoveFirst.ImageIndex = 2
        Me.rbDBMoveFirst.Name = "rbDBMoveFirst"
        '
        'rbDBMovePrevious
        '
        Me.rbDBMovePrevious.Caption = "Move Previous"
        Me.rbDBMovePrevious.Id = 4
        Me.rbDBMovePrevious.ImageIndex = 7
        Me.rbDBMovePrevious.Name = "rbDBMovePrevious"
        '
        'rbDBMoveNext
        '
        Me.rbDBMoveNext.Caption = "Move Next"
        Me.rbDBMoveNext.Id = 5
        Me.rbDBMoveNext.ImageIndex = 5
        Me.rbDBMoveNext.Name = "rbDBMoveNext"
        '
        'rbDBMoveLast
        '
        Me.rbDBMoveLast.Caption = "Move Last"
        Me.rbDBMoveLast.Id = 6
        Me.rbDBMoveLast.ImageIndex = 4
        Me.rbDBMoveLast.Name = "rbDBMoveLast"
        '
        'rbDBAddNew
        '
        Me.rbDBAddNew.Caption = "Add New"
        Me.rbDBAddNew.Id = 7
        Me.rbDBAddNew.ImageIndex = 3
        Me.rbDBAddNew.Name = "rbDBAddNew"
        '
        'rbDBDelete
        '
        Me.rbDBDelete.Caption = "Delete Record"
        Me.rbDBDelete.Id = 8
        Me.rbDBDelete.ImageIndex = 1
        Me.rbDBDelete.Name = "rbDBDelete"
        '
        'rbDBPostChanges
        '
        Me.rbDBPostChanges.Caption = "Save Changes"
        Me.rbDBPostChanges.Id = 9
        Me.rbDBPostChanges.ImageIndex = 6
        Me.rbDBPostChanges.Name = "rbDBPostChanges"
        '
        'rbDBCancelChanges
        '
        Me.rbDBCancelChanges.Caption = "Cancel Changes"
        Me.rbDBCancelChanges.Id = 10
        Me.rbDBCancelChanges.ImageIndex = 0
        Me.rbDBCancelChanges.Name = "rbDBCancelChanges"
        '
        'rbCreateWO
        '
        Me.rbCreateWO.Caption = "Create W.O."
        Me.rbCreateWO.Id = 11
        Me.rbCreateWO.LargeImageIndex = 5
        Me.rbCreateWO.Name = "rbCreateWO"
        '
        'rbWorkersComp
        '
        Me.rbWorkersComp.Caption = "Workers Comp."
        Me.rbWorkersComp.Id = 12
        Me.rbWorkersComp.LargeImageIndex = 2
        Me.rbWorkersComp.Name = "rbWorkersComp"
        '
        'rbEmployeeReport
        '
        Me.rbEmployeeReport.Caption = "Associate Report"
        Me.rbEmployeeReport.Id = 13
        Me.rbEmployeeReport.LargeImageIndex = 3
        Me.rbEmployeeReport.Name = "rbEmployeeReport"
        '
        'rbWitnessReports
        '
        Me.rbWitnessReports.Caption = "Witness Reports"
        Me.rbWitnessReports.Id = 14
        Me.rbWitnessReports.LargeImageIndex = 4
        Me.rbWitnessReports.Name = "rbWitnessReports"
        '
        'lblRecordxOFx
        '
        Me.lblRecordxOFx.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lblRecordxOFx.Caption = "No current record"
        Me.lblRecordxOFx.Id = 15
        Me.lblRecordxOFx.Name = "lblRecordxOFx"
        Me.lblRecordxOFx.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'lblCurrentRecord
        '
        Me.lblCurrentRecord.Caption = "No current record"
        Me.lblCurrentRecord.Id = 16
        Me.lblCurrentRecord.Name = "lblCurrentRecord"
        Me.lblCurrentRecord.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'rbFilterWizard
        '
        Me.rbFilterWizard.Caption = "Filter Wizard"
        Me.rbFilterWizard.Id = 21
        Me.rbFilterWizard.LargeImageIndex = 11
        Me.rbFilterWizard.Name = "rbFilterWizard"
        '
        'rbDefaultSort
        '
        Me.rbDefaultSort.Caption = "Default Filter"
        Me.rbDefaultSort.Id = 22
        Me.rbDefaultSort.LargeImageIndex = 10
        Me.rbDefaultSort.Name = "rbDefaultSort"
        '
        'rbReportWizard
        '
        Me.rbReportWizard.Caption = "Report Wizard"
        Me.rbReportWizard.Id = 23
        Me.rbReportWizard.LargeImageIndex = 12
        Me.rbReportWizard.Name = "rbReportWizard"
        '
        'rbRptIncidentFields
        '
        Me.rbRptIncidentFields.Caption = "Incident Fields"
        Me.rbRptIncidentFields.Id = 24
        Me.rbRptIncidentFields.LargeImageIndex = 13
        Me.rbRptIncidentFields.Name = "rbRptIncidentFields"
        '
        'rbFind
        '
        Me.rbFind.Caption = "Search"
        Me.rbFind.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbFind.Id = 25
        Me.rbFind.LargeImageIndex = 16
        Me.rbFind.Name = "rbFind"
        '
        'rbExit
        '
        Me.rbExit.Caption = "Exit Module"
        Me.rbExit.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbExit.Id = 26
        Me.rbExit.LargeImageIndex = 15
        Me.rbExit.Name = "rbExit"
        '
        'rmGridOptions
        '
        Me.rmGridOptions.Caption = "Main Grid Options"
        Me.rmGridOptions.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmGridOptions.Description = "Allows you to save the current layout or print the grid"
        Me.rmGridOptions.Id = 27
        Me.rmGridOptions.Name = "rmGridOptions"
        '
        'rbGridPrint
        '
        Me.rbGridPrint.Caption = "Print Lookup Grid"
        Me.rbGridPrint.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbGridPrint.Description = "Provides a print preview of the current lookup grid"
        Me.rbGridPrint.Id = 28
        Me.rbGridPrint.ImageIndex = 10
        Me.rbGridPrint.LargeImageIndex = 18
        Me.rbGridPrint.Name = "rbGridPrint"
        ToolTipTitleItem1.Text = "Print Lookup Grid"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Provides a print preview of the current lookup grid"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.rbGridPrint.SuperTip = SuperToolTip1
        '
        'rbGridSave
        '
        Me.rbGridSave.Caption = "Save Grid Layout"
        Me.rbGridSave.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbGridSave.Description = "Saves the current grid layout to be reopned on next load"
        Me.rbGridSave.Id = 29
        Me.rbGridSave.ImageIndex = 9
        Me.rbGridSave.LargeImageIndex = 18
        Me.rbGridSave.Name = "rbGridSave"
        ToolTipTitleItem2.Text = "Save Grid Layout" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Provides a print preview of the current lookup grid"
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.rbGridSave.SuperTip = SuperToolTip2
        '
        'rbGridReset
        '
        Me.rbGridReset.Caption = "Reset Grid Layout"
        Me.rbGridReset.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbGridReset.Description = "Resets the lookup grid to default settings"
        Me.rbGridReset.Id = 30
        Me.rbGridReset.ImageIndex = 8
        Me.rbGridReset.LargeImageIndex = 20
        Me.rbGridReset.Name = "rbGridReset"
        '
        'rmHelp
        '
        Me.rmHelp.Caption = "Help"
        Me.rmHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmHelp.Id = 31
        Me.rmHelp.ImageIndex = 11
        Me.rmHelp.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbHelp), New DevExpress.XtraBars.LinkPersistInfo(Me.rbBrowseHelp)})
        Me.rmHelp.Name = "rmHelp"
        '
        'rbHelp
        '
        Me.rbHelp.Caption = "Module Help"
        Me.rbHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbHelp.Id = 32
        Me.rbHelp.ImageIndex = 11
        Me.rbHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.rbHelp.Name = "rbHelp"
        '
        'rbBrowseHelp
        '
        Me.rbBrowseHelp.Caption = "Browse Help Files "
        Me.rbBrowseHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbBrowseHelp.Id = 33
        Me.rbBrowseHelp.ImageIndex = 12
        Me.rbBrowseHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1)
        Me.rbBrowseHelp.Name = "rbBrowseHelp"
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "Incident_Add_32h.png")
        Me.largeImages.Images.SetKeyName(1, "Incident_Save_32h.png")
        Me.largeImages.Images.SetKeyName(2, "Compensation_32h.png")
        Me.largeImages.Images.SetKeyName(3, "2Safety_Employee_Report_32h.png")
        Me.largeImages.Images.SetKeyName(4, "2Safety_Witness_32h.png")
        Me.largeImages.Images.SetKeyName(5, "2WorkOrder_Add_32h.png")
        Me.largeImages.Images.SetKeyName(6, "realvista_general_printer_32.ico")
        Me.largeImages.Images.SetKeyName(7, "Print32h.png")
        Me.largeImages.Images.SetKeyName(8, "Preview_32x32h.png")
        Me.largeImages.Images.SetKeyName(9, "Print_32x32h.png")
        Me.largeImages.Images.SetKeyName(10, "SortAndFilter32.png")
        Me.largeImages.Images.SetKeyName(11, "2Work_Filter_Wizard_32h.png")
        Me.largeImages.Images.SetKeyName(12, "Report_Wizard_32h.png")
        Me.largeImages.Images.SetKeyName(13, "2Safety_Fields_32h.png")
        Me.largeImages.Images.SetKeyName(14, "PrintDialog_32x32h.png")
        Me.largeImages.Images.SetKeyName(15, "Close2_32h.png")
        Me.largeImages.Images.SetKeyName(16, "Find_32h.png")
        Me.largeImages.Images.SetKeyName(17, "table_options32h.png")
        Me.largeImages.Images.SetKeyName(18, "table_print32h.png")
        Me.largeImages.Images.SetKeyName(19, "table_save32h.png")
        Me.largeImages.Images.SetKeyName(20, "table-undo32h.png")
        '
        'rpHome
        '
        Me.rpHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgRecords, Me.rgPrintOptions, Me.rgOptions, Me.rgSupport, Me.rgFilters, Me.rgFind, Me.rgExit})
        Me.rpHome.Name = "rpHome"
        Me.rpHome.Text = "Home"
        '
        'rgRecords
        '
        Me.rgRecords.ItemLinks.Add(Me.rbAddNew)
        Me.rgRecords.ItemLinks.Add(Me.rbSaveChanges)
        Me.rgRecords.Name = "rgRecords"
        Me.rgRecords.ShowCaptionButton = False
        Me.rgRecords.Text = "Records"
        '
        'rgPrintOptions
        '
        Me.rgPrintOptions.ItemLinks.Add(Me.rbPrintIncident)
        Me.rgPrintOptions.ItemLinks.Add(Me.rbQuicKAssignPrint)
        Me.rgPrintOptions.ItemLinks.Add(Me.rbPrintPreview)
        Me.rgPrintOptions.Name = "rgPrintOptions"
        Me.rgPrintOptions.ShowCaptionButton = False
        Me.rgPrintOptions.Text = "Print Options"
        '
        'rgOptions
        '
        Me.rgOptions.ItemLinks.Add(Me.rbCreateWO)
        Me.rgOptions.ItemLinks.Add(Me.rbWorkersComp)
        Me.rgOptions.Name = "rgOptions"
        Me.rgOptions.ShowCaptionButton = False
        Me.rgOptions.Text = "Options"
        '
        'rgSupport
        '
        Me.rgSupport.ItemLinks.Add(Me.rbEmployeeReport)
        Me.rgSupport.ItemLinks.Add(Me.rbWitnessReports)
        Me.rgSupport.Name = "rgSupport"
        Me.rgSupport.ShowCaptionButton = False
        Me.rgSupport.Text = "Support Docs"
        '
        'rgFilters
        '
        Me.rgFilters.ItemLinks.Add(Me.rbFilterWizard)
        Me.rgFilters.ItemLinks.Add(Me.rbDefaultSort)
        Me.rgFilters.Name = "rgFilters"
        Me.rgFilters.ShowCaptionButton = False
        Me.rgFilters.Text = "Filters"
        '
        'rgFind
        '
        Me.rgFind.ItemLinks.Add(Me.rbFind)
        Me.rgFind.Name = "rgFind"
        Me.rgFind.ShowCaptionButton = False
        Me.rgFind.Text = "Find"
        '
        'rgExit
        '
        Me.rgExit.ItemLinks.Add(Me.rbExit)
        Me.rgExit.Name = "rgExit"
        Me.rgExit.ShowCaptionButton = False
        Me.rgExit.Text = "Exit"
        '
        'rpReports
        '
        Me.rpReports.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgRptWizard, Me.rgRptFields})
        Me.rpReports.Name = "rpReports"
        Me.rpReports.Text = "Reports"
        '
        'rgRptWizard
        '
        Me.rgRptWizard.ItemLinks.Add(Me.rbReportWizard)
        Me.rgRptWizard.Name = "rgRptWizard"
        Me.rgRptWizard.ShowCaptionButton = False
        Me.rgRptWizard.Text = "Wizard"
        '
        'rgRptFields
        '
        Me.rgRptFields.ItemLinks.Add(Me.rbRptIncidentFields)
        Me.rgRptFields.Name = "rgRptFields"
        Me.rgRptFields.ShowCaptionButton = False
        Me.rgRptFields.Text = "Fields"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblRecordxOFx)
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblCurrentRecord)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 633)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1000, 27)
        '
        'TabControl
        '
        Me.TabControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControl.Location = New System.Drawing.Point(0, 142)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedTabPage = Me.tabLookup
        Me.TabControl.Size = New System.Drawing.Size(1000, 491)
        Me.TabControl.TabIndex = 2
        InitializeComponentLookupAndDetailsTabs()
        InitializeComponentGeneralTab()
        InitializeComponentCausesActionAndInvestigationTabs()
        InitializeComponentAttachmentsTabAndEndInit()
    End Sub

End Class
