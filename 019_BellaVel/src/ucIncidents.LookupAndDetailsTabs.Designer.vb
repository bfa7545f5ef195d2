Partial Class ucIncidents
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentLookupAndDetailsTabs()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucIncidents))
        Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabLookup, Me.tabDetails, Me.tabGeneral, Me.tabCauses, Me.tabAction, Me.tabInvestigation, Me.tabAttachments})
        '
        'tabLookup
        '
        Me.tabLookup.Controls.Add(Me.SplitContainerControl1)
        Me.tabLookup.Name = "tabLookup"
        Me.tabLookup.Size = New System.Drawing.Size(994, 463)
        Me.tabLookup.Text = "Lookup"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.ckShowGrouping)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.ckFilterRow)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridControl1)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(994, 463)
        Me.SplitContainerControl1.SplitterPosition = 27
        Me.SplitContainerControl1.TabIndex = 0
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'ckShowGrouping
        '
        Me.ckShowGrouping.EditValue = True
        Me.ckShowGrouping.Location = New System.Drawing.Point(204, 3)
        Me.ckShowGrouping.MenuManager = Me.RibbonControl1
        Me.ckShowGrouping.Name = "ckShowGrouping"
        Me.ckShowGrouping.Properties.Caption = "Show Grouping"
        Me.ckShowGrouping.Size = New System.Drawing.Size(107, 15)
        Me.ckShowGrouping.TabIndex = 10
        '
        'ckFilterRow
        '
        Me.ckFilterRow.EditValue = True
        Me.ckFilterRow.Location = New System.Drawing.Point(41, 3)
        Me.ckFilterRow.MenuManager = Me.RibbonControl1
        Me.ckFilterRow.Name = "ckFilterRow"
        Me.ckFilterRow.Properties.Caption = "Show Filter Row"
        Me.ckFilterRow.Size = New System.Drawing.Size(112, 15)
        Me.ckFilterRow.TabIndex = 9
        '
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.bsIncidents
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 0)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.RibbonControl1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBox1})
        Me.GridControl1.Size = New System.Drawing.Size(994, 431)
        Me.GridControl1.TabIndex = 1
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'bsIncidents
        '
        Me.bsIncidents.DataMember = "Incidents"
        Me.bsIncidents.DataSource = Me.ObmeRelDataSet
        '
        'ObmeRelDataSet
        '
        Me.ObmeRelDataSet.DataSetName = "ObmeRelDataSet"
        Me.ObmeRelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colIncidentID, Me.colReference, Me.colEmployName, Me.colEmployID, Me.colEmployRef, Me.colSex, Me.colShift, Me.colJobTitle, Me.colAge, Me.colHireDate, Me.colIncType, Me.colIncDate, Me.colIncTime, Me.colDateReported, Me.colTreatmentType, Me.colWorkStatus, Me.colInjuries, Me.colEstCosts, Me.colNatureDamage, Me.colEquipID, Me.colEquipName, Me.colDescription, Me.colLocation, Me.colWitness, Me.colMadeAssignment, Me.colJobProcedures, Me.colJobInstructions, Me.colServerity, Me.colProbability, Me.colRootCause, Me.colTreatmentProvided, Me.colImmediateCause, Me.colBasicCause, Me.colCorrectiveAction, Me.colSafetyReview, Me.colInvestigatedBy, Me.colInvestDate, Me.colSupervisor, Me.colSuperDate, Me.colEmployee, Me.colEmployDate, Me.colCoordinator, Me.colCoordDate, Me.colPlantManager, Me.colManagerDate, Me.colWorkID, Me.colCaseID, Me.colCaseNo, Me.colDaysLost, Me.colNotes})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colIncidentID, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colIncidentID
        '
        Me.colIncidentID.FieldName = "IncidentID"
        Me.colIncidentID.Name = "colIncidentID"
        Me.colIncidentID.OptionsColumn.AllowEdit = False
        Me.colIncidentID.Width = 221
        '
        'colReference
        '
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.OptionsColumn.AllowEdit = False
        Me.colReference.Visible = True
        Me.colReference.VisibleIndex = 2
        Me.colReference.Width = 139
        '
        'colEmployName
        '
        Me.colEmployName.Caption = "Associate"
        Me.colEmployName.FieldName = "EmployName"
        Me.colEmployName.Name = "colEmployName"
        Me.colEmployName.OptionsColumn.AllowEdit = False
        Me.colEmployName.Visible = True
        Me.colEmployName.VisibleIndex = 4
        Me.colEmployName.Width = 267
        '
        'colEmployID
        '
        Me.colEmployID.FieldName = "EmployID"
        Me.colEmployID.Name = "colEmployID"
        Me.colEmployID.OptionsColumn.AllowEdit = False
        '
        'colEmployRef
        '
        Me.colEmployRef.Caption = "Associate Reference"
        Me.colEmployRef.FieldName = "EmployRef"
        Me.colEmployRef.Name = "colEmployRef"
        Me.colEmployRef.OptionsColumn.AllowEdit = False
        Me.colEmployRef.Visible = True
        Me.colEmployRef.VisibleIndex = 5
        Me.colEmployRef.Width = 201
        '
        'colSex
        '
        Me.colSex.FieldName = "Sex"
        Me.colSex.Name = "colSex"
        Me.colSex.OptionsColumn.AllowEdit = False
        '
        'colShift
        '
        Me.colShift.FieldName = "Shift"
        Me.colShift.Name = "colShift"
        Me.colShift.OptionsColumn.AllowEdit = False
        Me.colShift.Visible = True
        Me.colShift.VisibleIndex = 6
        Me.colShift.Width = 226
        '
        'colJobTitle
        '
        Me.colJobTitle.FieldName = "JobTitle"
        Me.colJobTitle.Name = "colJobTitle"
        Me.colJobTitle.OptionsColumn.AllowEdit = False
        '
        'colAge
        '
        Me.colAge.FieldName = "Age"
        Me.colAge.Name = "colAge"
        Me.colAge.OptionsColumn.AllowEdit = False
        '
        'colHireDate
        '
        Me.colHireDate.FieldName = "HireDate"
        Me.colHireDate.Name = "colHireDate"
        Me.colHireDate.OptionsColumn.AllowEdit = False
        '
        'colIncType
        '
        Me.colIncType.Caption = "Incident Type"
        Me.colIncType.ColumnEdit = Me.RepositoryItemImageComboBox1
        Me.colIncType.FieldName = "IncType"
        Me.colIncType.Name = "colIncType"
        Me.colIncType.OptionsColumn.AllowEdit = False
        Me.colIncType.OptionsColumn.FixedWidth = True
        Me.colIncType.Visible = True
        Me.colIncType.VisibleIndex = 1
        Me.colIncType.Width = 148
        '
        'RepositoryItemImageComboBox1
        '
        Me.RepositoryItemImageComboBox1.AutoHeight = False
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemImageComboBox1.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("First Aid", CType(0, Short), 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Lost Time", CType(1, Short), 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Near Miss", CType(2, Short), 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Medical Treatment", CType(3, Short), 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Restricted Work", CType(4, Short), 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Property Damage", CType(5, Short), 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Hazard ID", CType(6, Short), 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Other", CType(7, Short), 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", Nothing, 0)})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        Me.RepositoryItemImageComboBox1.SmallImages = Me.IncTypes
        '
        'IncTypes
        '
        Me.IncTypes.ImageStream = CType(resources.GetObject("IncTypes.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.IncTypes.TransparentColor = System.Drawing.Color.Transparent
        Me.IncTypes.Images.SetKeyName(0, "first_aid16h.png")
        Me.IncTypes.Images.SetKeyName(1, "LostTime16h.png")
        Me.IncTypes.Images.SetKeyName(2, "NearMiss16h.png")
        Me.IncTypes.Images.SetKeyName(3, "Medical16h.png")
        Me.IncTypes.Images.SetKeyName(4, "Restricted16h.png")
        Me.IncTypes.Images.SetKeyName(5, "Damage16h.png")
        Me.IncTypes.Images.SetKeyName(6, "Near Miss26h.png")
        '
        'colIncDate
        '
        Me.colIncDate.Caption = "Incident Date"
        Me.colIncDate.FieldName = "IncDate"
        Me.colIncDate.Name = "colIncDate"
        Me.colIncDate.OptionsColumn.AllowEdit = False
        Me.colIncDate.Visible = True
        Me.colIncDate.VisibleIndex = 0
        Me.colIncDate.Width = 149
        '
        'colIncTime
        '
        Me.colIncTime.FieldName = "IncTime"
        Me.colIncTime.Name = "colIncTime"
        Me.colIncTime.OptionsColumn.AllowEdit = False
        '
        'colDateReported
        '
        Me.colDateReported.FieldName = "DateReported"
        Me.colDateReported.Name = "colDateReported"
        Me.colDateReported.OptionsColumn.AllowEdit = False
        '
        'colTreatmentType
        '
        Me.colTreatmentType.FieldName = "TreatmentType"
        Me.colTreatmentType.Name = "colTreatmentType"
        Me.colTreatmentType.OptionsColumn.AllowEdit = False
        '
        'colWorkStatus
        '
        Me.colWorkStatus.FieldName = "WorkStatus"
        Me.colWorkStatus.Name = "colWorkStatus"
        Me.colWorkStatus.OptionsColumn.AllowEdit = False
        '
        'colInjuries
        '
        Me.colInjuries.FieldName = "Injuries"
        Me.colInjuries.Name = "colInjuries"
        Me.colInjuries.OptionsColumn.AllowEdit = False
        '
        'colEstCosts
        '
        Me.colEstCosts.FieldName = "EstCosts"
        Me.colEstCosts.Name = "colEstCosts"
        Me.colEstCosts.OptionsColumn.AllowEdit = False
        '
        'colNatureDamage
        '
        Me.colNatureDamage.FieldName = "NatureDamage"
        Me.colNatureDamage.Name = "colNatureDamage"
        Me.colNatureDamage.OptionsColumn.AllowEdit = False
        '
        'colEquipID
        '
        Me.colEquipID.FieldName = "EquipID"
        Me.colEquipID.Name = "colEquipID"
        Me.colEquipID.OptionsColumn.AllowEdit = False
        '
        'colEquipName
        '
        Me.colEquipName.Caption = "Asset"
        Me.colEquipName.FieldName = "EquipName"
        Me.colEquipName.Name = "colEquipName"
        Me.colEquipName.OptionsColumn.AllowEdit = False
        Me.colEquipName.Visible = True
        Me.colEquipName.VisibleIndex = 7
        Me.colEquipName.Width = 237
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        '
        'colLocation
        '
        Me.colLocation.FieldName = "Location"
        Me.colLocation.Name = "colLocation"
        Me.colLocation.OptionsColumn.AllowEdit = False
        '
        'colWitness
        '
        Me.colWitness.FieldName = "Witness"
        Me.colWitness.Name = "colWitness"
        Me.colWitness.OptionsColumn.AllowEdit = False
        '
        'colMadeAssignment
        '
        Me.colMadeAssignment.FieldName = "MadeAssignment"
        Me.colMadeAssignment.Name = "colMadeAssignment"
        Me.colMadeAssignment.OptionsColumn.AllowEdit = False
        '
        'colJobProcedures
        '
        Me.colJobProcedures.FieldName = "JobProcedures"
        Me.colJobProcedures.Name = "colJobProcedures"
        Me.colJobProcedures.OptionsColumn.AllowEdit = False
        '
        'colJobInstructions
        '
        Me.colJobInstructions.FieldName = "JobInstructions"
        Me.colJobInstructions.Name = "colJobInstructions"
        Me.colJobInstructions.OptionsColumn.AllowEdit = False
        '
        'colServerity
        '
        Me.colServerity.FieldName = "Serverity"
        Me.colServerity.Name = "colServerity"
        Me.colServerity.OptionsColumn.AllowEdit = False
        '
        'colProbability
        '
        Me.colProbability.FieldName = "Probability"
        Me.colProbability.Name = "colProbability"
        Me.colProbability.OptionsColumn.AllowEdit = False
        '
        'colRootCause
        '
        Me.colRootCause.FieldName = "RootCause"
        Me.colRootCause.Name = "colRootCause"
        Me.colRootCause.OptionsColumn.AllowEdit = False
        Me.colRootCause.Visible = True
        Me.colRootCause.VisibleIndex = 3
        Me.colRootCause.Width = 249
        '
        'colTreatmentProvided
        '
        Me.colTreatmentProvided.FieldName = "TreatmentProvided"
        Me.colTreatmentProvided.Name = "colTreatmentProvided"
        Me.colTreatmentProvided.OptionsColumn.AllowEdit = False
        '
        'colImmediateCause
        '
        Me.colImmediateCause.FieldName = "ImmediateCause"
        Me.colImmediateCause.Name = "colImmediateCause"
        Me.colImmediateCause.OptionsColumn.AllowEdit = False
        '
        'colBasicCause
        '
        Me.colBasicCause.FieldName = "BasicCause"
        Me.colBasicCause.Name = "colBasicCause"
        Me.colBasicCause.OptionsColumn.AllowEdit = False
        '
        'colCorrectiveAction
        '
        Me.colCorrectiveAction.FieldName = "CorrectiveAction"
        Me.colCorrectiveAction.Name = "colCorrectiveAction"
        Me.colCorrectiveAction.OptionsColumn.AllowEdit = False
        '
        'colSafetyReview
        '
        Me.colSafetyReview.FieldName = "SafetyReview"
        Me.colSafetyReview.Name = "colSafetyReview"
        Me.colSafetyReview.OptionsColumn.AllowEdit = False
        '
        'colInvestigatedBy
        '
        Me.colInvestigatedBy.FieldName = "InvestigateBy"
        Me.colInvestigatedBy.Name = "colInvestigatedBy"
        Me.colInvestigatedBy.OptionsColumn.AllowEdit = False
        '
        'colInvestDate
        '
        Me.colInvestDate.FieldName = "InvestDate"
        Me.colInvestDate.Name = "colInvestDate"
        Me.colInvestDate.OptionsColumn.AllowEdit = False
        '
        'colSupervisor
        '
        Me.colSupervisor.FieldName = "Supervisor"
        Me.colSupervisor.Name = "colSupervisor"
        Me.colSupervisor.OptionsColumn.AllowEdit = False
        '
        'colSuperDate
        '
        Me.colSuperDate.FieldName = "SuperDate"
        Me.colSuperDate.Name = "colSuperDate"
        Me.colSuperDate.OptionsColumn.AllowEdit = False
        '
        'colEmployee
        '
        Me.colEmployee.FieldName = "Employee"
        Me.colEmployee.Name = "colEmployee"
        Me.colEmployee.OptionsColumn.AllowEdit = False
        '
        'colEmployDate
        '
        Me.colEmployDate.FieldName = "EmployDate"
        Me.colEmployDate.Name = "colEmployDate"
        Me.colEmployDate.OptionsColumn.AllowEdit = False
        '
        'colCoordinator
        '
        Me.colCoordinator.FieldName = "Coordinator"
        Me.colCoordinator.Name = "colCoordinator"
        Me.colCoordinator.OptionsColumn.AllowEdit = False
        '
        'colCoordDate
        '
        Me.colCoordDate.FieldName = "CoordDate"
        Me.colCoordDate.Name = "colCoordDate"
        Me.colCoordDate.OptionsColumn.AllowEdit = False
        '
        'colPlantManager
        '
        Me.colPlantManager.FieldName = "PlantManager"
        Me.colPlantManager.Name = "colPlantManager"
        Me.colPlantManager.OptionsColumn.AllowEdit = False
        '
        'colManagerDate
        '
        Me.colManagerDate.FieldName = "ManagerDate"
        Me.colManagerDate.Name = "colManagerDate"
        Me.colManagerDate.OptionsColumn.AllowEdit = False
        '
        'colWorkID
        '
        Me.colWorkID.FieldName = "WorkID"
        Me.colWorkID.Name = "colWorkID"
        Me.colWorkID.OptionsColumn.AllowEdit = False
        '
        'colCaseID
        '
        Me.colCaseID.FieldName = "CaseID"
        Me.colCaseID.Name = "colCaseID"
        Me.colCaseID.OptionsColumn.AllowEdit = False
        '
        'colCaseNo
        '
        Me.colCaseNo.FieldName = "CaseNo"
        Me.colCaseNo.Name = "colCaseNo"
        Me.colCaseNo.OptionsColumn.AllowEdit = False
        '
        'colDaysLost
        '
        Me.colDaysLost.FieldName = "DaysLost"
        Me.colDaysLost.Name = "colDaysLost"
        Me.colDaysLost.OptionsColumn.AllowEdit = False
        '
        'colNotes
        '
        Me.colNotes.FieldName = "Notes"
        Me.colNotes.Name = "colNotes"
        Me.colNotes.OptionsColumn.AllowEdit = False
        '
        'tabDetails
        '
        Me.tabDetails.Controls.Add(Me.LayoutControl1)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Size = New System.Drawing.Size(994, 463)
        Me.tabDetails.Text = "Details"
        '
        'LayoutControl1
        '
        Me.LayoutControl1.Controls.Add(Me.btnEditDetails)
        Me.LayoutControl1.Controls.Add(Me.txtIncTime)
        Me.LayoutControl1.Controls.Add(Me.LabelControl1)
        Me.LayoutControl1.Controls.Add(Me.txtDetails)
        Me.LayoutControl1.Controls.Add(Me.txtWitness)
        Me.LayoutControl1.Controls.Add(Me.txtLocation)
        Me.LayoutControl1.Controls.Add(Me.CalcEstCosts)
        Me.LayoutControl1.Controls.Add(Me.txtNatureDamage)
        Me.LayoutControl1.Controls.Add(Me.txtEquipment)
        Me.LayoutControl1.Controls.Add(Me.txtInjuries)
        Me.LayoutControl1.Controls.Add(Me.cboWorkStatus)
        Me.LayoutControl1.Controls.Add(Me.cboTreatment)
        Me.LayoutControl1.Controls.Add(Me.dateReported)
        Me.LayoutControl1.Controls.Add(Me.dateIncident)
        Me.LayoutControl1.Controls.Add(Me.cboIncidentType)
        Me.LayoutControl1.Controls.Add(Me.btnEmployeeLookup)
        Me.LayoutControl1.Controls.Add(Me.txtAge)
        Me.LayoutControl1.Controls.Add(Me.txtPosition)
        Me.LayoutControl1.Controls.Add(Me.txtShift)
        Me.LayoutControl1.Controls.Add(Me.cboSex)
        Me.LayoutControl1.Controls.Add(Me.txtReference)
        Me.LayoutControl1.Controls.Add(Me.txtEmployeeName)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.LayoutControlGroup1
        Me.LayoutControl1.Size = New System.Drawing.Size(994, 463)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        '
        'btnEditDetails
        '
        Me.btnEditDetails.Location = New System.Drawing.Point(887, 250)
        Me.btnEditDetails.Name = "btnEditDetails"
        Me.btnEditDetails.Size = New System.Drawing.Size(83, 22)
        Me.btnEditDetails.StyleController = Me.LayoutControl1
        Me.btnEditDetails.TabIndex = 32
        Me.btnEditDetails.Text = "Edit"
        '
        'txtIncTime
        '
        Me.txtIncTime.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "IncTime", True))
        Me.txtIncTime.Location = New System.Drawing.Point(255, 142)
        Me.txtIncTime.MenuManager = Me.RibbonControl1
        Me.txtIncTime.Name = "txtIncTime"
        Me.txtIncTime.Size = New System.Drawing.Size(102, 20)
        Me.txtIncTime.StyleController = Me.LayoutControl1
        Me.txtIncTime.TabIndex = 31
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(24, 250)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(460, 13)
        Me.LabelControl1.StyleController = Me.LayoutControl1
        Me.LabelControl1.TabIndex = 30
        Me.LabelControl1.Text = "Describe clearly how the incident occurred that resulted in the stated injury or " & _
    "property damage"
        '
        'txtDetails
        '
        Me.txtDetails.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "Description", True))
        Me.txtDetails.Location = New System.Drawing.Point(24, 276)
        Me.txtDetails.MenuManager = Me.RibbonControl1
        Me.txtDetails.Name = "txtDetails"
        Me.txtDetails.Size = New System.Drawing.Size(946, 163)
        Me.txtDetails.StyleController = Me.LayoutControl1
        Me.txtDetails.TabIndex = 29
        Me.txtDetails.UseOptimizedRendering = True
        '
        'txtWitness
        '
        Me.txtWitness.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "Witness", True))
        Me.txtWitness.Location = New System.Drawing.Point(757, 183)
        Me.txtWitness.MenuManager = Me.RibbonControl1
        Me.txtWitness.Name = "txtWitness"
        Me.txtWitness.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtWitness.Size = New System.Drawing.Size(213, 20)
        Me.txtWitness.StyleController = Me.LayoutControl1
        Me.txtWitness.TabIndex = 22
        '
        'txtLocation
        '
        Me.txtLocation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "Location", True))
        Me.txtLocation.Location = New System.Drawing.Point(578, 183)
        Me.txtLocation.MenuManager = Me.RibbonControl1
        Me.txtLocation.Name = "txtLocation"
        Me.txtLocation.Size = New System.Drawing.Size(175, 20)
        Me.txtLocation.StyleController = Me.LayoutControl1
        Me.txtLocation.TabIndex = 21
        '
        'CalcEstCosts
        '
        Me.CalcEstCosts.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsIncidents, "EstCosts", True))
        Me.CalcEstCosts.Location = New System.Drawing.Point(472, 183)
        Me.CalcEstCosts.MenuManager = Me.RibbonControl1
        Me.CalcEstCosts.Name = "CalcEstCosts"
        Me.CalcEstCosts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CalcEstCosts.Size = New System.Drawing.Size(102, 20)
        Me.CalcEstCosts.StyleController = Me.LayoutControl1
        Me.CalcEstCosts.TabIndex = 20
        '
        'txtNatureDamage
        '
        Me.txtNatureDamage.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "NatureDamage", True))
        Me.txtNatureDamage.Location = New System.Drawing.Point(224, 183)
        Me.txtNatureDamage.MenuManager = Me.RibbonControl1
        Me.txtNatureDamage.Name = "txtNatureDamage"
        Me.txtNatureDamage.Size = New System.Drawing.Size(244, 20)
        Me.txtNatureDamage.StyleController = Me.LayoutControl1
        Me.txtNatureDamage.TabIndex = 19
        '
        'txtEquipment
        '
        Me.txtEquipment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "EquipName", True))
        Me.txtEquipment.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsIncidents, "EquipID", True))
        Me.txtEquipment.Location = New System.Drawing.Point(24, 183)
        Me.txtEquipment.MenuManager = Me.RibbonControl1
        Me.txtEquipment.Name = "txtEquipment"
        Me.txtEquipment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtEquipment.Size = New System.Drawing.Size(196, 20)
        Me.txtEquipment.StyleController = Me.LayoutControl1
        Me.txtEquipment.TabIndex = 18
        '
        'txtInjuries
        '
        Me.txtInjuries.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "Injuries", True))
        Me.txtInjuries.Location = New System.Drawing.Point(757, 142)
        Me.txtInjuries.MenuManager = Me.RibbonControl1
        Me.txtInjuries.Name = "txtInjuries"
        Me.txtInjuries.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtInjuries.Size = New System.Drawing.Size(213, 20)
        Me.txtInjuries.StyleController = Me.LayoutControl1
        Me.txtInjuries.TabIndex = 17
        '
        'cboWorkStatus
        '
        Me.cboWorkStatus.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsIncidents, "WorkStatus", True))
        Me.cboWorkStatus.EditValue = "Returned"
        Me.cboWorkStatus.Location = New System.Drawing.Point(611, 142)
        Me.cboWorkStatus.MenuManager = Me.RibbonControl1
        Me.cboWorkStatus.Name = "cboWorkStatus"
        Me.cboWorkStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboWorkStatus.Properties.Items.AddRange(New Object() {"Returned", "Did Not Return"})
        Me.cboWorkStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboWorkStatus.Size = New System.Drawing.Size(142, 20)
        Me.cboWorkStatus.StyleController = Me.LayoutControl1
        Me.cboWorkStatus.TabIndex = 16
        '
        'cboTreatment
        '
        Me.cboTreatment.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsIncidents, "TreatmentType", True))
        Me.cboTreatment.EditValue = "None"
        Me.cboTreatment.Location = New System.Drawing.Point(470, 142)
        Me.cboTreatment.MenuManager = Me.RibbonControl1
        Me.cboTreatment.Name = "cboTreatment"
        Me.cboTreatment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTreatment.Properties.Items.AddRange(New Object() {"None", "In-House", "Hosiptal-Clinic"})
        Me.cboTreatment.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboTreatment.Size = New System.Drawing.Size(137, 20)
        Me.cboTreatment.StyleController = Me.LayoutControl1
        Me.cboTreatment.TabIndex = 15
        '
        'dateReported
        '
        Me.dateReported.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsIncidents, "DateReported", True))
        Me.dateReported.EditValue = Nothing
        Me.dateReported.Location = New System.Drawing.Point(361, 142)
        Me.dateReported.MenuManager = Me.RibbonControl1
        Me.dateReported.Name = "dateReported"
        Me.dateReported.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateReported.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateReported.Size = New System.Drawing.Size(105, 20)
        Me.dateReported.StyleController = Me.LayoutControl1
        Me.dateReported.TabIndex = 14
        '
        'dateIncident
        '
        Me.dateIncident.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsIncidents, "IncDate", True))
        Me.dateIncident.EditValue = Nothing
        Me.dateIncident.Location = New System.Drawing.Point(149, 142)
        Me.dateIncident.MenuManager = Me.RibbonControl1
        Me.dateIncident.Name = "dateIncident"
        Me.dateIncident.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateIncident.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateIncident.Size = New System.Drawing.Size(102, 20)
        Me.dateIncident.StyleController = Me.LayoutControl1
        Me.dateIncident.TabIndex = 12
        '
        'cboIncidentType
        '
        Me.cboIncidentType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsIncidents, "IncType", True))
        Me.cboIncidentType.EditValue = "First Aid"
        Me.cboIncidentType.Location = New System.Drawing.Point(24, 142)
        Me.cboIncidentType.MenuManager = Me.RibbonControl1
        Me.cboIncidentType.Name = "cboIncidentType"
        Me.cboIncidentType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboIncidentType.Properties.Items.AddRange(New Object() {"First Aid", "Lost Time", "Near Miss", "Medical Treatment", "Restricted Work", "Property Damage", "Hazard ID", "Other"})
        Me.cboIncidentType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboIncidentType.Size = New System.Drawing.Size(121, 20)
        Me.cboIncidentType.StyleController = Me.LayoutControl1
        Me.cboIncidentType.TabIndex = 11
        '
        'btnEmployeeLookup
        '
        Me.btnEmployeeLookup.Location = New System.Drawing.Point(864, 57)
        Me.btnEmployeeLookup.Name = "btnEmployeeLookup"
        Me.btnEmployeeLookup.Size = New System.Drawing.Size(106, 22)
        Me.btnEmployeeLookup.StyleController = Me.LayoutControl1
        Me.btnEmployeeLookup.TabIndex = 10
        Me.btnEmployeeLookup.Text = "Employee Lookup"
        '
        'txtAge
        '
        Me.txtAge.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "Age", True))
        Me.txtAge.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsIncidents, "HireDate", True))
        Me.txtAge.Location = New System.Drawing.Point(758, 59)
        Me.txtAge.MenuManager = Me.RibbonControl1
        Me.txtAge.Name = "txtAge"
        Me.txtAge.Size = New System.Drawing.Size(102, 20)
        Me.txtAge.StyleController = Me.LayoutControl1
        Me.txtAge.TabIndex = 9
        '
        'txtPosition
        '
        Me.txtPosition.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "JobTitle", True))
        Me.txtPosition.Location = New System.Drawing.Point(587, 59)
        Me.txtPosition.MenuManager = Me.RibbonControl1
        Me.txtPosition.Name = "txtPosition"
        Me.txtPosition.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtPosition.Size = New System.Drawing.Size(167, 20)
        Me.txtPosition.StyleController = Me.LayoutControl1
        Me.txtPosition.TabIndex = 8
        '
        'txtShift
        '
        Me.txtShift.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "Shift", True))
        Me.txtShift.Location = New System.Drawing.Point(473, 59)
        Me.txtShift.MenuManager = Me.RibbonControl1
        Me.txtShift.Name = "txtShift"
        Me.txtShift.Size = New System.Drawing.Size(110, 20)
        Me.txtShift.StyleController = Me.LayoutControl1
        Me.txtShift.TabIndex = 7
        '
        'cboSex
        '
        Me.cboSex.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "Sex", True))
        Me.cboSex.EditValue = "Male"
        Me.cboSex.Location = New System.Drawing.Point(367, 59)
        Me.cboSex.MenuManager = Me.RibbonControl1
        Me.cboSex.Name = "cboSex"
        Me.cboSex.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSex.Properties.Items.AddRange(New Object() {"Male", "Female"})
        Me.cboSex.Size = New System.Drawing.Size(102, 20)
        Me.cboSex.StyleController = Me.LayoutControl1
        Me.cboSex.TabIndex = 6
        '
        'txtReference
        '
        Me.txtReference.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "EmployRef", True))
        Me.txtReference.Location = New System.Drawing.Point(222, 59)
        Me.txtReference.MenuManager = Me.RibbonControl1
        Me.txtReference.Name = "txtReference"
        Me.txtReference.Size = New System.Drawing.Size(141, 20)
        Me.txtReference.StyleController = Me.LayoutControl1
        Me.txtReference.TabIndex = 5
        '
        'txtEmployeeName
        '
        Me.txtEmployeeName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "EmployName", True))
        Me.txtEmployeeName.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsIncidents, "EmployID", True))
        Me.txtEmployeeName.Location = New System.Drawing.Point(24, 59)
        Me.txtEmployeeName.MenuManager = Me.RibbonControl1
        Me.txtEmployeeName.Name = "txtEmployeeName"
        Me.txtEmployeeName.Size = New System.Drawing.Size(194, 20)
        Me.txtEmployeeName.StyleController = Me.LayoutControl1
        Me.txtEmployeeName.TabIndex = 4
        '
        'LayoutControlGroup1
        '
        Me.LayoutControlGroup1.CustomizationFormText = "LayoutControlGroup1"
        Me.LayoutControlGroup1.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupEmployee, Me.groupIncidentDetails, Me.groupDetails})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(994, 463)
        Me.LayoutControlGroup1.Text = "LayoutControlGroup1"
        Me.LayoutControlGroup1.TextVisible = False
        '
        'groupEmployee
        '
        Me.groupEmployee.CustomizationFormText = "Employee Information"
        Me.groupEmployee.ExpandButtonVisible = True
        Me.groupEmployee.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblEmployeeName, Me.lblReference, Me.lblSex, Me.lblShift, Me.lblPosition, Me.lblAge, Me.LayoutControlItem1, Me.EmptySpaceItem1})
        Me.groupEmployee.Location = New System.Drawing.Point(0, 0)
        Me.groupEmployee.Name = "groupEmployee"
        Me.groupEmployee.Size = New System.Drawing.Size(974, 83)
        Me.groupEmployee.Text = "Employee Information"
        '
        'lblEmployeeName
        '
        Me.lblEmployeeName.Control = Me.txtEmployeeName
        Me.lblEmployeeName.CustomizationFormText = "Employee Name"
        Me.lblEmployeeName.Location = New System.Drawing.Point(0, 0)
        Me.lblEmployeeName.Name = "lblEmployeeName"
        Me.lblEmployeeName.Size = New System.Drawing.Size(198, 40)
        Me.lblEmployeeName.Text = "Employee Name"
        Me.lblEmployeeName.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblEmployeeName.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblReference
        '
        Me.lblReference.Control = Me.txtReference
        Me.lblReference.CustomizationFormText = "Reference"
        Me.lblReference.Location = New System.Drawing.Point(198, 0)
        Me.lblReference.Name = "lblReference"
        Me.lblReference.Size = New System.Drawing.Size(145, 40)
        Me.lblReference.Text = "Reference"
        Me.lblReference.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblReference.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblSex
        '
        Me.lblSex.Control = Me.cboSex
        Me.lblSex.CustomizationFormText = "Sex"
        Me.lblSex.Location = New System.Drawing.Point(343, 0)
        Me.lblSex.Name = "lblSex"
        Me.lblSex.Size = New System.Drawing.Size(106, 40)
        Me.lblSex.Text = "Sex"
        Me.lblSex.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblSex.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblShift
        '
        Me.lblShift.Control = Me.txtShift
        Me.lblShift.CustomizationFormText = "Shift"
        Me.lblShift.Location = New System.Drawing.Point(449, 0)
        Me.lblShift.Name = "lblShift"
        Me.lblShift.Size = New System.Drawing.Size(114, 40)
        Me.lblShift.Text = "Shift"
        Me.lblShift.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblShift.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblPosition
        '
        Me.lblPosition.Control = Me.txtPosition
        Me.lblPosition.CustomizationFormText = "Position"
        Me.lblPosition.Location = New System.Drawing.Point(563, 0)
        Me.lblPosition.Name = "lblPosition"
        Me.lblPosition.Size = New System.Drawing.Size(171, 40)
        Me.lblPosition.Text = "Position"
        Me.lblPosition.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblPosition.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblAge
        '
        Me.lblAge.Control = Me.txtAge
        Me.lblAge.CustomizationFormText = "Age"
        Me.lblAge.Location = New System.Drawing.Point(734, 0)
        Me.lblAge.Name = "lblAge"
        Me.lblAge.Size = New System.Drawing.Size(106, 40)
        Me.lblAge.Text = "Age"
        Me.lblAge.TextLocation = DevExpress.Utils.Locations.Top
        Me.lblAge.TextSize = New System.Drawing.Size(98, 13)
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.btnEmployeeLookup
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(840, 14)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(110, 26)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'EmptySpaceItem1
        '
        Me.EmptySpaceItem1.AllowHotTrack = False
        Me.EmptySpaceItem1.CustomizationFormText = "EmptySpaceItem1"
        Me.EmptySpaceItem1.Location = New System.Drawing.Point(840, 0)
        Me.EmptySpaceItem1.Name = "EmptySpaceItem1"
    End Sub

End Class
