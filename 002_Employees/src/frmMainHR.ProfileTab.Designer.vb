Partial Class frmMainHR
     Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentProfileTab()
        Dim SuperToolTip61 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem107 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem81 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip62 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem108 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem82 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip63 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem109 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem83 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip64 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem111 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem84 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip65 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem112 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem85 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip66 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem113 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem86 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip67 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem114 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem87 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip68 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem115 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem88 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip69 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem116 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem89 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip70 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem117 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem90 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip71 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem118 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem91 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip72 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem119 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem92 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip73 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem120 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem93 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip74 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem121 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem94 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip75 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem122 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem95 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip76 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem123 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem96 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip77 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem124 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem97 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip78 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem125 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem98 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip79 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem126 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem99 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        '
        'tabProfile
        '
        Me.tabProfile.Controls.Add(Me.cboStatus)
        Me.tabProfile.Controls.Add(Me.calcPayRate)
        Me.tabProfile.Controls.Add(Me.dateHire)
        Me.tabProfile.Controls.Add(Me.dateBirth)
        Me.tabProfile.Controls.Add(Me.txtSSNo)
        Me.tabProfile.Controls.Add(Me.cboSex)
        Me.tabProfile.Controls.Add(Me.cboSecuirtyClearance)
        Me.tabProfile.Controls.Add(Me.cboSecuirityLevel)
        Me.tabProfile.Controls.Add(Me.txtUser1)
        Me.tabProfile.Controls.Add(Me.txtUser2)
        Me.tabProfile.Controls.Add(Me.txtUser3)
        Me.tabProfile.Controls.Add(Me.txtUser4)
        Me.tabProfile.Controls.Add(Me.txtUser5)
        Me.tabProfile.Controls.Add(Me.txtUser6)
        Me.tabProfile.Controls.Add(Me.txtUser7)
        Me.tabProfile.Controls.Add(Me.txtUser8)
        Me.tabProfile.Controls.Add(Me.cboEmgRelation)
        Me.tabProfile.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabProfile.Location = New System.Drawing.Point(0, 0)
        Me.tabProfile.Name = "tabProfile"
        Me.tabProfile.Root = Me.tabPrivate
        Me.tabProfile.Size = New System.Drawing.Size(1015, 507)
        Me.tabProfile.TabIndex = 0
        Me.tabProfile.Text = "LayoutControl2"
        '
        'dataSpecial
        '
        Me.dataSpecial.DataSource = Me.bsSpecial
        Me.dataSpecial.Location = New System.Drawing.Point(36, 452)
        Me.dataSpecial.Name = "dataSpecial"
        Me.dataSpecial.Size = New System.Drawing.Size(234, 19)
        Me.dataSpecial.StyleController = Me.tabProfile
        Me.dataSpecial.TabIndex = 57
        Me.dataSpecial.Text = "DataNavigator1"
        '
        'bsSpecial
        '
        Me.bsSpecial.DataMember = "Special"
        Me.bsSpecial.DataSource = Me.MCMainDataSet
        '
        'gridSpecial
        '
        Me.gridSpecial.DataSource = Me.bsSpecial
        Me.gridSpecial.Location = New System.Drawing.Point(36, 304)
        Me.gridSpecial.MainView = Me.GridView5
        Me.gridSpecial.MenuManager = Me.RibbonControl1
        Me.gridSpecial.Name = "gridSpecial"
        Me.gridSpecial.Size = New System.Drawing.Size(234, 144)
        Me.gridSpecial.TabIndex = 56
        Me.gridSpecial.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView5})
        '
        'GridView5
        '
        Me.GridView5.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID3, Me.colParentID, Me.colModuleNo, Me.colType, Me.colGroupName, Me.colTitle1, Me.colTitle2, Me.colTitle3, Me.colTitle4, Me.colTitle5, Me.colTitle6, Me.colTitle7, Me.colTitle8, Me.colTitle9, Me.colTitle10, Me.colField1, Me.colField2, Me.colField3, Me.colField4, Me.colField5, Me.colField6, Me.colField7, Me.colField8, Me.colField9, Me.colField10})
        Me.GridView5.GridControl = Me.gridSpecial
        Me.GridView5.Name = "GridView5"
        Me.GridView5.OptionsView.ShowGroupPanel = False
        '
        'colUniqueID3
        '
        Me.colUniqueID3.FieldName = "UniqueID"
        Me.colUniqueID3.Name = "colUniqueID3"
        '
        'colParentID
        '
        Me.colParentID.FieldName = "ParentID"
        Me.colParentID.Name = "colParentID"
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
        'btnEditTraining
        '
        Me.btnEditTraining.Location = New System.Drawing.Point(790, 296)
        Me.btnEditTraining.Name = "btnEditTraining"
        Me.btnEditTraining.Size = New System.Drawing.Size(201, 22)
        Me.btnEditTraining.StyleController = Me.tabProfile
        Me.btnEditTraining.TabIndex = 55
        Me.btnEditTraining.Text = "Edit Selection"
        '
        'dataTraining
        '
        Me.dataTraining.DataSource = Me.bsTraining
        Me.dataTraining.Location = New System.Drawing.Point(790, 273)
        Me.dataTraining.Name = "dataTraining"
        Me.dataTraining.Size = New System.Drawing.Size(201, 19)
        Me.dataTraining.StyleController = Me.tabProfile
        Me.dataTraining.TabIndex = 54
        Me.dataTraining.Text = "DataNavigator1"
        '
        'bsTraining
        '
        Me.bsTraining.DataMember = Act_Train
        Me.bsTraining.DataSource = Me.MCMainDataSet
        '
        'btnEditSchedule
        '
        Me.btnEditSchedule.Location = New System.Drawing.Point(805, 296)
        Me.btnEditSchedule.Name = "btnEditSchedule"
        Me.btnEditSchedule.Size = New System.Drawing.Size(186, 22)
        Me.btnEditSchedule.StyleController = Me.tabProfile
        Me.btnEditSchedule.TabIndex = 53
        Me.btnEditSchedule.Text = "Edit Selected Schedule"
        '
        'dataActivities
        '
        Me.dataActivities.DataSource = Me.bsHRActivities
        Me.dataActivities.Location = New System.Drawing.Point(805, 273)
        Me.dataActivities.Name = "dataActivities"
        Me.dataActivities.Size = New System.Drawing.Size(186, 19)
        Me.dataActivities.StyleController = Me.tabProfile
        Me.dataActivities.TabIndex = 52
        Me.dataActivities.Text = "DataNavigator1"
        '
        'bsHRActivities
        '
        Me.bsHRActivities.DataMember = "HRActivities"
        Me.bsHRActivities.DataSource = Me.MCMainDataSet
        '
        'btnSecurityLevel
        '
        Me.btnSecurityLevel.Location = New System.Drawing.Point(930, 330)
        Me.btnSecurityLevel.Name = "btnSecurityLevel"
        Me.btnSecurityLevel.Size = New System.Drawing.Size(49, 22)
        Me.btnSecurityLevel.StyleController = Me.tabProfile
        Me.btnSecurityLevel.TabIndex = 51
        Me.btnSecurityLevel.Text = "Manage"
        '
        'btnSercuityClearance
        '
        Me.btnSercuityClearance.Location = New System.Drawing.Point(930, 304)
        Me.btnSercuityClearance.Name = "btnSercuityClearance"
        Me.btnSercuityClearance.Size = New System.Drawing.Size(49, 22)
        Me.btnSercuityClearance.StyleController = Me.tabProfile
        Me.btnSercuityClearance.TabIndex = 50
        Me.btnSercuityClearance.Text = "Manage"
        '
        'btnEmgRelation
        '
        Me.btnEmgRelation.Location = New System.Drawing.Point(655, 201)
        Me.btnEmgRelation.Name = "btnEmgRelation"
        Me.btnEmgRelation.Size = New System.Drawing.Size(75, 22)
        Me.btnEmgRelation.StyleController = Me.tabProfile
        Me.btnEmgRelation.TabIndex = 49
        Me.btnEmgRelation.Text = "Manage"
        '
        'gridActivities
        '
        Me.gridActivities.DataSource = Me.bsHRActivities
        Me.gridActivities.Location = New System.Drawing.Point(24, 273)
        Me.gridActivities.MainView = Me.GridView3
        Me.gridActivities.MenuManager = Me.RibbonControl1
        Me.gridActivities.Name = "gridActivities"
        Me.gridActivities.Size = New System.Drawing.Size(777, 210)
        Me.gridActivities.TabIndex = 31
        Me.gridActivities.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView3})
        '
        'GridView3
        '
        Me.GridView3.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID, Me.colEmployID1, Me.colStartDate, Me.colEndDate, Me.colStartTime, Me.colEndTime, Me.colAppType, Me.colComments})
        Me.GridView3.GridControl = Me.gridActivities
        Me.GridView3.Name = "GridView3"
        Me.GridView3.OptionsView.ShowGroupPanel = False
        '
        'colUniqueID
        '
        Me.colUniqueID.FieldName = "UniqueID"
        Me.colUniqueID.Name = "colUniqueID"
        Me.colUniqueID.OptionsColumn.AllowEdit = False
        '
        'colEmployID1
        '
        Me.colEmployID1.FieldName = "EmployID"
        Me.colEmployID1.Name = "colEmployID1"
        Me.colEmployID1.OptionsColumn.AllowEdit = False
        '
        'colStartDate
        '
        Me.colStartDate.FieldName = "StartDate"
        Me.colStartDate.Name = "colStartDate"
        Me.colStartDate.OptionsColumn.AllowEdit = False
        Me.colStartDate.Visible = True
        Me.colStartDate.VisibleIndex = 0
        Me.colStartDate.Width = 73
        '
        'colEndDate
        '
        Me.colEndDate.FieldName = "EndDate"
        Me.colEndDate.Name = "colEndDate"
        Me.colEndDate.OptionsColumn.AllowEdit = False
        Me.colEndDate.Visible = True
        Me.colEndDate.VisibleIndex = 1
        Me.colEndDate.Width = 71
        '
        'colStartTime
        '
        Me.colStartTime.FieldName = "StartTime"
        Me.colStartTime.Name = "colStartTime"
        Me.colStartTime.OptionsColumn.AllowEdit = False
        Me.colStartTime.Visible = True
        Me.colStartTime.VisibleIndex = 2
        Me.colStartTime.Width = 71
        '
        'colEndTime
        '
        Me.colEndTime.FieldName = "EndTime"
        Me.colEndTime.Name = "colEndTime"
        Me.colEndTime.OptionsColumn.AllowEdit = False
        Me.colEndTime.Visible = True
        Me.colEndTime.VisibleIndex = 3
        Me.colEndTime.Width = 69
        '
        'colAppType
        '
        Me.colAppType.FieldName = "AppType"
        Me.colAppType.Name = "colAppType"
        Me.colAppType.OptionsColumn.AllowEdit = False
        Me.colAppType.Visible = True
        Me.colAppType.VisibleIndex = 4
        Me.colAppType.Width = 124
        '
        'colComments
        '
        Me.colComments.FieldName = "Comments"
        Me.colComments.Name = "colComments"
        Me.colComments.OptionsColumn.AllowEdit = False
        Me.colComments.Visible = True
        Me.colComments.VisibleIndex = 5
        Me.colComments.Width = 289
        '
        'gridTraining
        '
        Me.gridTraining.DataSource = Me.bsTraining
        Me.gridTraining.Location = New System.Drawing.Point(24, 273)
        Me.gridTraining.MainView = Me.GridView2
        Me.gridTraining.MenuManager = Me.RibbonControl1
        Me.gridTraining.Name = "gridTraining"
        Me.gridTraining.Size = New System.Drawing.Size(762, 210)
        Me.gridTraining.TabIndex = 29
        Me.gridTraining.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView2})
        '
        'GridView2
        '
        Me.GridView2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID1, Me.colEmployID2, Me.colDate, Me.colDescription, Me.colCertificate, Me.colInstitution, Me.colRenewDate})
        Me.GridView2.GridControl = Me.gridTraining
        Me.GridView2.Name = "GridView2"
        Me.GridView2.OptionsCustomization.AllowGroup = False
        Me.GridView2.OptionsView.ShowGroupPanel = False
        '
        'colUniqueID1
        '
        Me.colUniqueID1.FieldName = "UniqueID"
        Me.colUniqueID1.Name = "colUniqueID1"
        Me.colUniqueID1.OptionsColumn.AllowEdit = False
        '
        'colEmployID2
        '
        Me.colEmployID2.FieldName = "EmployID"
        Me.colEmployID2.Name = "colEmployID2"
        Me.colEmployID2.OptionsColumn.AllowEdit = False
        '
        'colDate
        '
        Me.colDate.FieldName = "Date"
        Me.colDate.Name = "colDate"
        Me.colDate.OptionsColumn.AllowEdit = False
        Me.colDate.Visible = True
        Me.colDate.VisibleIndex = 0
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 2
        '
        'colCertificate
        '
        Me.colCertificate.FieldName = "Certificate"
        Me.colCertificate.Name = "colCertificate"
        Me.colCertificate.OptionsColumn.AllowEdit = False
        Me.colCertificate.Visible = True
        Me.colCertificate.VisibleIndex = 4
        '
        'colInstitution
        '
        Me.colInstitution.FieldName = "Institution"
        Me.colInstitution.Name = "colInstitution"
        Me.colInstitution.OptionsColumn.AllowEdit = False
        Me.colInstitution.Visible = True
        Me.colInstitution.VisibleIndex = 3
        '
        'colRenewDate
        '
        Me.colRenewDate.FieldName = "RenewDate"
        Me.colRenewDate.Name = "colRenewDate"
        Me.colRenewDate.OptionsColumn.AllowEdit = False
        Me.colRenewDate.Visible = True
        Me.colRenewDate.VisibleIndex = 1
        '
        'ckIsMechanic
        '
        Me.ckIsMechanic.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsEmployees, "IsMechanic", True))
        Me.ckIsMechanic.Location = New System.Drawing.Point(36, 361)
        Me.ckIsMechanic.MenuManager = Me.RibbonControl1
        Me.ckIsMechanic.Name = "ckIsMechanic"
        Me.ckIsMechanic.Properties.Caption = "Include in Maintenance Lists"
        Me.ckIsMechanic.Size = New System.Drawing.Size(259, 15)
        Me.ckIsMechanic.StyleController = Me.tabProfile
        ToolTipTitleItem107.Text = "Include in Maintenance Lists"
        ToolTipItem81.LeftIndent = 6
        ToolTipItem81.Text = "Indicates the associate should be included in maintenance lookup lists"
        SuperToolTip61.Items.Add(ToolTipTitleItem107)
        SuperToolTip61.Items.Add(ToolTipItem81)
        Me.ckIsMechanic.SuperTip = SuperToolTip61
        Me.ckIsMechanic.TabIndex = 28
        '
        'ckCitizenship
        '
        Me.ckCitizenship.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsEmployees, "CitizenProof", True))
        Me.ckCitizenship.Location = New System.Drawing.Point(36, 342)
        Me.ckCitizenship.MenuManager = Me.RibbonControl1
        Me.ckCitizenship.Name = "ckCitizenship"
        Me.ckCitizenship.Properties.Caption = "Proof of Citizenship on File"
        Me.ckCitizenship.Size = New System.Drawing.Size(259, 15)
        Me.ckCitizenship.StyleController = Me.tabProfile
        ToolTipTitleItem108.Text = "Proof of Citezenship"
        ToolTipItem82.LeftIndent = 6
        ToolTipItem82.Text = "Indicates that proof of associate's citizenship is available"
        SuperToolTip62.Items.Add(ToolTipTitleItem108)
        SuperToolTip62.Items.Add(ToolTipItem82)
        Me.ckCitizenship.SuperTip = SuperToolTip62
        Me.ckCitizenship.TabIndex = 27
        '
        'dateGranted
        '
        Me.dateGranted.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmployees, "SecurityDate", True))
        Me.dateGranted.EditValue = Nothing
        Me.dateGranted.Location = New System.Drawing.Point(761, 356)
        Me.dateGranted.MenuManager = Me.RibbonControl1
        Me.dateGranted.Name = "dateGranted"
        Me.dateGranted.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateGranted.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateGranted.Size = New System.Drawing.Size(102, 20)
        Me.dateGranted.StyleController = Me.tabProfile
        Me.dateGranted.TabIndex = 26
        '
        'ckRehire
        '
        Me.ckRehire.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsEmployees, "Rehire", True))
        Me.ckRehire.Location = New System.Drawing.Point(323, 352)
        Me.ckRehire.MenuManager = Me.RibbonControl1
        Me.ckRehire.Name = "ckRehire"
        Me.ckRehire.Properties.Caption = "Willing to Rehire"
        Me.ckRehire.Size = New System.Drawing.Size(312, 15)
        Me.ckRehire.StyleController = Me.tabProfile
        ToolTipTitleItem109.Text = "Willing to Rehire"
        ToolTipItem83.LeftIndent = 6
        ToolTipItem83.Text = "Indicates willingness to rehire associate"
        SuperToolTip63.Items.Add(ToolTipTitleItem109)
        SuperToolTip63.Items.Add(ToolTipItem83)
        Me.ckRehire.SuperTip = SuperToolTip63
        Me.ckRehire.TabIndex = 23
        '
        'txtReasonLeaving
        '
        Me.txtReasonLeaving.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmployees, "ReasonLeaving", True))
        Me.txtReasonLeaving.Location = New System.Drawing.Point(421, 328)
        Me.txtReasonLeaving.MenuManager = Me.RibbonControl1
        Me.txtReasonLeaving.Name = "txtReasonLeaving"
        Me.txtReasonLeaving.Size = New System.Drawing.Size(214, 20)
        Me.txtReasonLeaving.StyleController = Me.tabProfile
        ToolTipTitleItem111.Text = "Reason for Leaving"
        ToolTipItem84.LeftIndent = 6
        ToolTipItem84.Text = "Breif reason why emolyment was terminated"
        SuperToolTip64.Items.Add(ToolTipTitleItem111)
        SuperToolTip64.Items.Add(ToolTipItem84)
        Me.txtReasonLeaving.SuperTip = SuperToolTip64
        Me.txtReasonLeaving.TabIndex = 22
        '
        'ckResume
        '
        Me.ckResume.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsEmployees, "Resume", True))
        Me.ckResume.Location = New System.Drawing.Point(36, 323)
        Me.ckResume.MenuManager = Me.RibbonControl1
        Me.ckResume.Name = "ckResume"
        Me.ckResume.Properties.Caption = "Resume on File"
        Me.ckResume.Size = New System.Drawing.Size(259, 15)
        Me.ckResume.StyleController = Me.tabProfile
        Me.ckResume.TabIndex = 21
        '
        'dateTermination
        '
        Me.dateTermination.DataBindings.Add(New System.Windows.Forms.Binding("DateTime", Me.bsEmployees, "TermDate", True, System.Windows.Forms.DataSourceUpdateMode.OnValidation, Nothing, "d"))
        Me.dateTermination.EditValue = Nothing
        Me.dateTermination.Location = New System.Drawing.Point(421, 304)
        Me.dateTermination.MenuManager = Me.RibbonControl1
        Me.dateTermination.Name = "dateTermination"
        Me.dateTermination.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateTermination.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateTermination.Properties.MaxLength = 8
        Me.dateTermination.Properties.NullText = "   "
        Me.dateTermination.Size = New System.Drawing.Size(96, 20)
        Me.dateTermination.StyleController = Me.tabProfile
        ToolTipTitleItem112.Text = "Date Terminated"
        ToolTipItem85.LeftIndent = 6
        ToolTipItem85.Text = "Date employment was terminated"
        SuperToolTip65.Items.Add(ToolTipTitleItem112)
        SuperToolTip65.Items.Add(ToolTipItem85)
        Me.dateTermination.SuperTip = SuperToolTip65
        Me.dateTermination.TabIndex = 20
        '
        'ckInactive
        '
        Me.ckInactive.DataBindings.Add(New System.Windows.Forms.Binding("Checked", Me.bsEmployees, "Inactive", True))
        Me.ckInactive.Location = New System.Drawing.Point(36, 304)
        Me.ckInactive.MenuManager = Me.RibbonControl1
        Me.ckInactive.Name = "ckInactive"
        Me.ckInactive.Properties.Caption = "Inactive Employee"
        Me.ckInactive.Size = New System.Drawing.Size(259, 15)
        Me.ckInactive.StyleController = Me.tabProfile
        ToolTipTitleItem113.Text = "Inactive employee"
        ToolTipItem86.LeftIndent = 6
        ToolTipItem86.Text = "Indicates and inactive employee"
        SuperToolTip66.Items.Add(ToolTipTitleItem113)
        SuperToolTip66.Items.Add(ToolTipItem86)
        Me.ckInactive.SuperTip = SuperToolTip66
        Me.ckInactive.TabIndex = 19
        '
        'txtEmgContact
        '
        Me.txtEmgContact.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "EmgContact", True))
        Me.txtEmgContact.Location = New System.Drawing.Point(122, 201)
        Me.txtEmgContact.MenuManager = Me.RibbonControl1
        Me.txtEmgContact.Name = "txtEmgContact"
        Me.txtEmgContact.Properties.MaxLength = 40
        Me.txtEmgContact.Size = New System.Drawing.Size(208, 20)
        Me.txtEmgContact.StyleController = Me.tabProfile
        ToolTipTitleItem114.Text = "Contact Name"
        ToolTipItem87.LeftIndent = 6
        ToolTipItem87.Text = "Emergency contact name"
        SuperToolTip67.Items.Add(ToolTipTitleItem114)
        SuperToolTip67.Items.Add(ToolTipItem87)
        Me.txtEmgContact.SuperTip = SuperToolTip67
        Me.txtEmgContact.TabIndex = 16
        '
        'txtPayroll3
        '
        Me.txtPayroll3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Payroll3", True))
        Me.txtPayroll3.Location = New System.Drawing.Point(828, 134)
        Me.txtPayroll3.MenuManager = Me.RibbonControl1
        Me.txtPayroll3.Name = "txtPayroll3"
        Me.txtPayroll3.Properties.MaxLength = 30
        Me.txtPayroll3.Size = New System.Drawing.Size(163, 20)
        Me.txtPayroll3.StyleController = Me.tabProfile
        ToolTipTitleItem115.Text = "Payroll Field"
        ToolTipItem88.LeftIndent = 6
        ToolTipItem88.Text = "User defined payroll field"
        SuperToolTip68.Items.Add(ToolTipTitleItem115)
        SuperToolTip68.Items.Add(ToolTipItem88)
        Me.txtPayroll3.SuperTip = SuperToolTip68
        Me.txtPayroll3.TabIndex = 15
        '
        'txtPayroll2
        '
        Me.txtPayroll2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Payroll2", True))
        Me.txtPayroll2.Location = New System.Drawing.Point(592, 134)
        Me.txtPayroll2.MenuManager = Me.RibbonControl1
        Me.txtPayroll2.Name = "txtPayroll2"
        Me.txtPayroll2.Properties.MaxLength = 30
        Me.txtPayroll2.Size = New System.Drawing.Size(134, 20)
        Me.txtPayroll2.StyleController = Me.tabProfile
        ToolTipTitleItem116.Text = "Payroll Field"
        ToolTipItem89.LeftIndent = 6
        ToolTipItem89.Text = "User defined payroll field"
        SuperToolTip69.Items.Add(ToolTipTitleItem116)
        SuperToolTip69.Items.Add(ToolTipItem89)
        Me.txtPayroll2.SuperTip = SuperToolTip69
        Me.txtPayroll2.TabIndex = 14
        '
        'txtPayroll1
        '
        Me.txtPayroll1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Payroll1", True))
        Me.txtPayroll1.Location = New System.Drawing.Point(353, 134)
        Me.txtPayroll1.MenuManager = Me.RibbonControl1
        Me.txtPayroll1.Name = "txtPayroll1"
        Me.txtPayroll1.Properties.MaxLength = 30
        Me.txtPayroll1.Size = New System.Drawing.Size(137, 20)
        Me.txtPayroll1.StyleController = Me.tabProfile
        ToolTipTitleItem117.Text = "Payroll field"
        ToolTipItem90.LeftIndent = 6
        ToolTipItem90.Text = "User defined payroll field"
        SuperToolTip70.Items.Add(ToolTipTitleItem117)
        SuperToolTip70.Items.Add(ToolTipItem90)
        Me.txtPayroll1.SuperTip = SuperToolTip70
        Me.txtPayroll1.TabIndex = 13
        '
        'CalcEdit1
        '
        Me.CalcEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmployees, "AddAmount", True))
        Me.CalcEdit1.Location = New System.Drawing.Point(122, 134)
        Me.CalcEdit1.MenuManager = Me.RibbonControl1
        Me.CalcEdit1.Name = "CalcEdit1"
        Me.CalcEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEdit1.Size = New System.Drawing.Size(129, 20)
        Me.CalcEdit1.StyleController = Me.tabProfile
        ToolTipTitleItem118.Text = "Additional Amount"
        ToolTipItem91.LeftIndent = 6
        ToolTipItem91.Text = "Payroll additional amount withheld" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        SuperToolTip71.Items.Add(ToolTipTitleItem118)
        SuperToolTip71.Items.Add(ToolTipItem91)
        Me.CalcEdit1.SuperTip = SuperToolTip71
        Me.CalcEdit1.TabIndex = 12
        '
        'calcExemptions
        '
        Me.calcExemptions.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmployees, "Exemptions", True))
        Me.calcExemptions.Location = New System.Drawing.Point(828, 110)
        Me.calcExemptions.MenuManager = Me.RibbonControl1
        Me.calcExemptions.Name = "calcExemptions"
        Me.calcExemptions.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcExemptions.Size = New System.Drawing.Size(163, 20)
        Me.calcExemptions.StyleController = Me.tabProfile
        ToolTipTitleItem119.Text = "Examptions Claims"
        ToolTipItem92.LeftIndent = 6
        ToolTipItem92.Text = "Payroll exemptions"
        SuperToolTip72.Items.Add(ToolTipTitleItem119)
        SuperToolTip72.Items.Add(ToolTipItem92)
        Me.calcExemptions.SuperTip = SuperToolTip72
        Me.calcExemptions.TabIndex = 11
        '
        'ComboBoxEdit1
        '
        Me.ComboBoxEdit1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "MaritalStatus", True))
        Me.ComboBoxEdit1.Location = New System.Drawing.Point(592, 110)
        Me.ComboBoxEdit1.MenuManager = Me.RibbonControl1
        Me.ComboBoxEdit1.Name = "ComboBoxEdit1"
        Me.ComboBoxEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBoxEdit1.Properties.Items.AddRange(New Object() {"Single", "Single+Dep", "Married", "Married+Dep"})
        Me.ComboBoxEdit1.Properties.MaxLength = 11
        Me.ComboBoxEdit1.Size = New System.Drawing.Size(134, 20)
        Me.ComboBoxEdit1.StyleController = Me.tabProfile
        ToolTipTitleItem120.Text = "Marital Status"
        ToolTipItem93.LeftIndent = 6
        ToolTipItem93.Text = "Associate's marital status"
        SuperToolTip73.Items.Add(ToolTipTitleItem120)
        SuperToolTip73.Items.Add(ToolTipItem93)
        Me.ComboBoxEdit1.SuperTip = SuperToolTip73
        Me.ComboBoxEdit1.TabIndex = 10
        '
        'cboStatus
        '
        Me.cboStatus.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Status", True))
        Me.cboStatus.Location = New System.Drawing.Point(832, 43)
        Me.cboStatus.MenuManager = Me.RibbonControl1
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStatus.Properties.Items.AddRange(New Object() {"Active", "Leave of Absence", "Medical - Personal", "Medical - Business", "Family Medical Leave", "Terminated"})
        Me.cboStatus.Properties.MaxLength = 20
        Me.cboStatus.Size = New System.Drawing.Size(159, 20)
        Me.cboStatus.StyleController = Me.tabProfile
        ToolTipTitleItem121.Text = "Status"
        ToolTipItem94.LeftIndent = 6
        ToolTipItem94.Text = "Associate's current employment status"
        SuperToolTip74.Items.Add(ToolTipTitleItem121)
        SuperToolTip74.Items.Add(ToolTipItem94)
        Me.cboStatus.SuperTip = SuperToolTip74
        Me.cboStatus.TabIndex = 9
        '
        'calcPayRate
        '
        Me.calcPayRate.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmployees, "PayRate", True))
        Me.calcPayRate.Location = New System.Drawing.Point(122, 110)
        Me.calcPayRate.MenuManager = Me.RibbonControl1
        Me.calcPayRate.Name = "calcPayRate"
        Me.calcPayRate.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.calcPayRate.Properties.MaxLength = 10
        Me.calcPayRate.Size = New System.Drawing.Size(129, 20)
        Me.calcPayRate.StyleController = Me.tabProfile
        ToolTipTitleItem122.Text = "Pay Rate"
        ToolTipItem95.LeftIndent = 6
        ToolTipItem95.Text = "Associate's hourly rate of pay"
        SuperToolTip75.Items.Add(ToolTipTitleItem122)
        SuperToolTip75.Items.Add(ToolTipItem95)
        Me.calcPayRate.SuperTip = SuperToolTip75
        Me.calcPayRate.TabIndex = 8
        '
        'dateHire
        '
        Me.dateHire.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmployees, "HireDate", True))
        Me.dateHire.EditValue = Nothing
        Me.dateHire.Location = New System.Drawing.Point(122, 43)
        Me.dateHire.MenuManager = Me.RibbonControl1
        Me.dateHire.Name = "dateHire"
        Me.dateHire.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateHire.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateHire.Properties.MaxLength = 10
        Me.dateHire.Size = New System.Drawing.Size(131, 20)
        Me.dateHire.StyleController = Me.tabProfile
        ToolTipTitleItem123.Text = "Date of Hire"
        ToolTipItem96.LeftIndent = 6
        ToolTipItem96.Text = "Employment date"
        SuperToolTip76.Items.Add(ToolTipTitleItem123)
        SuperToolTip76.Items.Add(ToolTipItem96)
        Me.dateHire.SuperTip = SuperToolTip76
        Me.dateHire.TabIndex = 7
        '
        'dateBirth
        '
        Me.dateBirth.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsEmployees, "DOB", True))
        Me.dateBirth.EditValue = Nothing
        Me.dateBirth.Location = New System.Drawing.Point(355, 43)
        Me.dateBirth.MenuManager = Me.RibbonControl1
        Me.dateBirth.Name = "dateBirth"
        Me.dateBirth.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateBirth.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateBirth.Size = New System.Drawing.Size(134, 20)
        Me.dateBirth.StyleController = Me.tabProfile
        ToolTipTitleItem124.Text = "Date of Birth"
        ToolTipItem97.LeftIndent = 6
        ToolTipItem97.Text = "Associate's birth date"
        SuperToolTip77.Items.Add(ToolTipTitleItem124)
        SuperToolTip77.Items.Add(ToolTipItem97)
        Me.dateBirth.SuperTip = SuperToolTip77
        Me.dateBirth.TabIndex = 5
        '
        'txtSSNo
        '
        Me.txtSSNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "SSNo", True))
        Me.txtSSNo.Location = New System.Drawing.Point(353, 110)
        Me.txtSSNo.MenuManager = Me.RibbonControl1
        Me.txtSSNo.Name = "txtSSNo"
        Me.txtSSNo.Properties.MaxLength = 11
        Me.txtSSNo.Size = New System.Drawing.Size(137, 20)
        Me.txtSSNo.StyleController = Me.tabProfile
        ToolTipTitleItem125.Text = "Secuirity Number"
        ToolTipItem98.LeftIndent = 6
        ToolTipItem98.Text = "Associate's socal security numbers"
        SuperToolTip78.Items.Add(ToolTipTitleItem125)
        SuperToolTip78.Items.Add(ToolTipItem98)
        Me.txtSSNo.SuperTip = SuperToolTip78
        Me.txtSSNo.TabIndex = 4
        '
        'cboSex
        '
        Me.cboSex.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Sex", True))
        Me.cboSex.Location = New System.Drawing.Point(591, 43)
        Me.cboSex.MenuManager = Me.RibbonControl1
        Me.cboSex.Name = "cboSex"
        Me.cboSex.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSex.Properties.Items.AddRange(New Object() {"Male", "Female"})
        Me.cboSex.Properties.MaxLength = 6
        Me.cboSex.Size = New System.Drawing.Size(139, 20)
        Me.cboSex.StyleController = Me.tabProfile
        ToolTipTitleItem126.Text = "Gender"
        ToolTipItem99.LeftIndent = 6
        ToolTipItem99.Text = "Associate's sex"
        SuperToolTip79.Items.Add(ToolTipTitleItem126)
        SuperToolTip79.Items.Add(ToolTipItem99)
        Me.cboSex.SuperTip = SuperToolTip79
        Me.cboSex.TabIndex = 6
        '
        'cboSecuirtyClearance
        '
        Me.cboSecuirtyClearance.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Security", True))
        Me.cboSecuirtyClearance.Location = New System.Drawing.Point(761, 304)
    End Sub

End Class
