Partial Class ucIncidents
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentGeneralTab()
        Me.EmptySpaceItem1.Size = New System.Drawing.Size(110, 14)
        Me.EmptySpaceItem1.Text = "EmptySpaceItem1"
        Me.EmptySpaceItem1.TextSize = New System.Drawing.Size(0, 0)
        '
        'groupIncidentDetails
        '
        Me.groupIncidentDetails.CustomizationFormText = "Incident Details"
        Me.groupIncidentDetails.ExpandButtonVisible = True
        Me.groupIncidentDetails.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblIncidentType, Me.lblDateIncident, Me.lblDateReported, Me.lblTreatment, Me.lblWorkStatus, Me.lblInjuries, Me.lblEquipment, Me.lblNatureDamage, Me.lblEstCosts, Me.lblLocation, Me.lblWitness, Me.txtTime})
        Me.groupIncidentDetails.Location = New System.Drawing.Point(0, 83)
        Me.groupIncidentDetails.Name = "groupIncidentDetails"
        Me.groupIncidentDetails.Size = New System.Drawing.Size(974, 124)
        Me.groupIncidentDetails.Text = "Incident Details"
        '
        'lblIncidentType
        '
        Me.lblIncidentType.Control = Me.cboIncidentType
        Me.lblIncidentType.CustomizationFormText = "LayoutControlItem2"
        Me.lblIncidentType.Location = New System.Drawing.Point(0, 0)
        Me.lblIncidentType.Name = "lblIncidentType"
        Me.lblIncidentType.Size = New System.Drawing.Size(125, 41)
        Me.lblIncidentType.Text = "Incident Type"
        Me.lblIncidentType.TextLocation = DevExpress.Utils.Locations.Right
        Me.lblIncidentType.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblDateIncident
        '
        Me.lblDateIncident.Control = Me.dateIncident
        Me.lblDateIncident.CustomizationFormText = "Date of Incident"
        Me.lblDateIncident.Location = New System.Drawing.Point(125, 0)
        Me.lblDateIncident.Name = "lblDateIncident"
        Me.lblDateIncident.Size = New System.Drawing.Size(106, 41)
        Me.lblDateIncident.Text = "Date of Incident"
        Me.lblDateIncident.TextLocation = DevExpress.Utils.Locations.Right
        Me.lblDateIncident.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblDateReported
        '
        Me.lblDateReported.Control = Me.dateReported
        Me.lblDateReported.CustomizationFormText = "Date Reported"
        Me.lblDateReported.Location = New System.Drawing.Point(337, 0)
        Me.lblDateReported.Name = "lblDateReported"
        Me.lblDateReported.Size = New System.Drawing.Size(109, 41)
        Me.lblDateReported.Text = "Date Reported"
        Me.lblDateReported.TextLocation = DevExpress.Utils.Locations.Right
        Me.lblDateReported.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblTreatment
        '
        Me.lblTreatment.Control = Me.cboTreatment
        Me.lblTreatment.CustomizationFormText = "Treatment Provided"
        Me.lblTreatment.Location = New System.Drawing.Point(446, 0)
        Me.lblTreatment.Name = "lblTreatment"
        Me.lblTreatment.Size = New System.Drawing.Size(141, 41)
        Me.lblTreatment.Text = "Treatment Provided"
        Me.lblTreatment.TextLocation = DevExpress.Utils.Locations.Right
        Me.lblTreatment.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblWorkStatus
        '
        Me.lblWorkStatus.Control = Me.cboWorkStatus
        Me.lblWorkStatus.CustomizationFormText = "Work Status"
        Me.lblWorkStatus.Location = New System.Drawing.Point(587, 0)
        Me.lblWorkStatus.Name = "lblWorkStatus"
        Me.lblWorkStatus.Size = New System.Drawing.Size(146, 41)
        Me.lblWorkStatus.Text = "Work Status"
        Me.lblWorkStatus.TextLocation = DevExpress.Utils.Locations.Right
        Me.lblWorkStatus.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblInjuries
        '
        Me.lblInjuries.Control = Me.txtInjuries
        Me.lblInjuries.CustomizationFormText = "Nature of Injuries"
        Me.lblInjuries.Location = New System.Drawing.Point(733, 0)
        Me.lblInjuries.MaxSize = New System.Drawing.Size(0, 41)
        Me.lblInjuries.MinSize = New System.Drawing.Size(99, 41)
        Me.lblInjuries.Name = "lblInjuries"
        Me.lblInjuries.Size = New System.Drawing.Size(217, 41)
        Me.lblInjuries.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lblInjuries.Text = "Nature of Injuries"
        Me.lblInjuries.TextLocation = DevExpress.Utils.Locations.Right
        Me.lblInjuries.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblEquipment
        '
        Me.lblEquipment.Control = Me.txtEquipment
        Me.lblEquipment.CustomizationFormText = "Equipment Damaged"
        Me.lblEquipment.Location = New System.Drawing.Point(0, 41)
        Me.lblEquipment.MaxSize = New System.Drawing.Size(0, 24)
        Me.lblEquipment.MinSize = New System.Drawing.Size(153, 24)
        Me.lblEquipment.Name = "lblEquipment"
        Me.lblEquipment.Size = New System.Drawing.Size(200, 40)
        Me.lblEquipment.SizeConstraintsType = DevExpress.XtraLayout.SizeConstraintsType.Custom
        Me.lblEquipment.Text = "Equipment Damaged"
        Me.lblEquipment.TextLocation = DevExpress.Utils.Locations.Right
        Me.lblEquipment.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblNatureDamage
        '
        Me.lblNatureDamage.Control = Me.txtNatureDamage
        Me.lblNatureDamage.CustomizationFormText = "Nature of Damage"
        Me.lblNatureDamage.Location = New System.Drawing.Point(200, 41)
        Me.lblNatureDamage.Name = "lblNatureDamage"
        Me.lblNatureDamage.Size = New System.Drawing.Size(248, 40)
        Me.lblNatureDamage.Text = "Nature of Damage"
        Me.lblNatureDamage.TextLocation = DevExpress.Utils.Locations.Right
        Me.lblNatureDamage.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblEstCosts
        '
        Me.lblEstCosts.Control = Me.CalcEstCosts
        Me.lblEstCosts.CustomizationFormText = "Estimated Costs"
        Me.lblEstCosts.Location = New System.Drawing.Point(448, 41)
        Me.lblEstCosts.Name = "lblEstCosts"
        Me.lblEstCosts.Size = New System.Drawing.Size(106, 40)
        Me.lblEstCosts.Text = "Estimated Costs"
        Me.lblEstCosts.TextLocation = DevExpress.Utils.Locations.Right
        Me.lblEstCosts.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblLocation
        '
        Me.lblLocation.Control = Me.txtLocation
        Me.lblLocation.CustomizationFormText = "Specific Location"
        Me.lblLocation.Location = New System.Drawing.Point(554, 41)
        Me.lblLocation.Name = "lblLocation"
        Me.lblLocation.Size = New System.Drawing.Size(179, 40)
        Me.lblLocation.Text = "Specific Location"
        Me.lblLocation.TextLocation = DevExpress.Utils.Locations.Right
        Me.lblLocation.TextSize = New System.Drawing.Size(98, 13)
        '
        'lblWitness
        '
        Me.lblWitness.Control = Me.txtWitness
        Me.lblWitness.CustomizationFormText = "Name of Witness"
        Me.lblWitness.Location = New System.Drawing.Point(733, 41)
        Me.lblWitness.Name = "lblWitness"
        Me.lblWitness.Size = New System.Drawing.Size(217, 40)
        Me.lblWitness.Text = "Name of Witness"
        Me.lblWitness.TextLocation = DevExpress.Utils.Locations.Right
        Me.lblWitness.TextSize = New System.Drawing.Size(98, 13)
        '
        'txtTime
        '
        Me.txtTime.Control = Me.txtIncTime
        Me.txtTime.CustomizationFormText = "Time of Incident"
        Me.txtTime.Location = New System.Drawing.Point(231, 0)
        Me.txtTime.Name = "txtTime"
        Me.txtTime.Size = New System.Drawing.Size(106, 41)
        Me.txtTime.Text = "Time of Incident"
        Me.txtTime.TextLocation = DevExpress.Utils.Locations.Right
        Me.txtTime.TextSize = New System.Drawing.Size(98, 13)
        '
        'groupDetails
        '
        Me.groupDetails.CustomizationFormText = "LayoutControlGroup3"
        Me.groupDetails.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem6, Me.lblIncidentDetails, Me.LayoutControlItem9, Me.EmptySpaceItem6})
        Me.groupDetails.Location = New System.Drawing.Point(0, 207)
        Me.groupDetails.Name = "groupDetails"
        Me.groupDetails.Size = New System.Drawing.Size(974, 236)
        Me.groupDetails.Text = "Details of the Incident"
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.txtDetails
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(950, 167)
        Me.LayoutControlItem6.Text = "LayoutControlItem6"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextToControlDistance = 0
        Me.LayoutControlItem6.TextVisible = False
        '
        'lblIncidentDetails
        '
        Me.lblIncidentDetails.Control = Me.LabelControl1
        Me.lblIncidentDetails.CustomizationFormText = "LayoutControlItem2"
        Me.lblIncidentDetails.Location = New System.Drawing.Point(0, 0)
        Me.lblIncidentDetails.Name = "lblIncidentDetails"
        Me.lblIncidentDetails.Size = New System.Drawing.Size(464, 26)
        Me.lblIncidentDetails.Text = "lblIncidentDetails"
        Me.lblIncidentDetails.TextSize = New System.Drawing.Size(0, 0)
        Me.lblIncidentDetails.TextToControlDistance = 0
        Me.lblIncidentDetails.TextVisible = False
        '
        'LayoutControlItem9
        '
        Me.LayoutControlItem9.Control = Me.btnEditDetails
        Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(863, 0)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(87, 26)
        Me.LayoutControlItem9.Text = "LayoutControlItem9"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextToControlDistance = 0
        Me.LayoutControlItem9.TextVisible = False
        '
        'EmptySpaceItem6
        '
        Me.EmptySpaceItem6.AllowHotTrack = False
        Me.EmptySpaceItem6.CustomizationFormText = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Location = New System.Drawing.Point(464, 0)
        Me.EmptySpaceItem6.Name = "EmptySpaceItem6"
        Me.EmptySpaceItem6.Size = New System.Drawing.Size(399, 26)
        Me.EmptySpaceItem6.Text = "EmptySpaceItem6"
        Me.EmptySpaceItem6.TextSize = New System.Drawing.Size(0, 0)
        '
        'tabGeneral
        '
        Me.tabGeneral.Controls.Add(Me.LayoutControl2)
        Me.tabGeneral.Name = "tabGeneral"
        Me.tabGeneral.Size = New System.Drawing.Size(994, 463)
        Me.tabGeneral.Text = "General"
        '
        'LayoutControl2
        '
        Me.LayoutControl2.Controls.Add(Me.btnEditTreatment)
        Me.LayoutControl2.Controls.Add(Me.btnRootCause)
        Me.LayoutControl2.Controls.Add(Me.cboRecurrance)
        Me.LayoutControl2.Controls.Add(Me.cboLossProtential)
        Me.LayoutControl2.Controls.Add(Me.lblMedTreatment)
        Me.LayoutControl2.Controls.Add(Me.txtTreatment)
        Me.LayoutControl2.Controls.Add(Me.btnMadeAssignment)
        Me.LayoutControl2.Controls.Add(Me.lblAssignment)
        Me.LayoutControl2.Controls.Add(Me.txtMadeAssignment)
        Me.LayoutControl2.Controls.Add(Me.lblProcedures)
        Me.LayoutControl2.Controls.Add(Me.cboProcedures)
        Me.LayoutControl2.Controls.Add(Me.txtWorkInstructions)
        Me.LayoutControl2.Controls.Add(Me.lblInstructions)
        Me.LayoutControl2.Controls.Add(Me.cboRootCause)
        Me.LayoutControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl2.Name = "LayoutControl2"
        Me.LayoutControl2.Root = Me.LayoutControlGroup2
        Me.LayoutControl2.Size = New System.Drawing.Size(994, 463)
        Me.LayoutControl2.TabIndex = 0
        Me.LayoutControl2.Text = "LayoutControl2"
        '
        'btnEditTreatment
        '
        Me.btnEditTreatment.Location = New System.Drawing.Point(880, 206)
        Me.btnEditTreatment.Name = "btnEditTreatment"
        Me.btnEditTreatment.Size = New System.Drawing.Size(90, 22)
        Me.btnEditTreatment.StyleController = Me.LayoutControl2
        Me.btnEditTreatment.TabIndex = 17
        Me.btnEditTreatment.Text = "Edit"
        '
        'btnRootCause
        '
        Me.btnRootCause.Location = New System.Drawing.Point(822, 137)
        Me.btnRootCause.Name = "btnRootCause"
        Me.btnRootCause.Size = New System.Drawing.Size(103, 22)
        Me.btnRootCause.StyleController = Me.LayoutControl2
        Me.btnRootCause.TabIndex = 16
        Me.btnRootCause.Text = "Manage"
        '
        'cboRecurrance
        '
        Me.cboRecurrance.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsIncidents, "Probability", True))
        Me.cboRecurrance.EditValue = "Frequent"
        Me.cboRecurrance.Location = New System.Drawing.Point(417, 137)
        Me.cboRecurrance.MenuManager = Me.RibbonControl1
        Me.cboRecurrance.Name = "cboRecurrance"
        Me.cboRecurrance.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboRecurrance.Properties.Items.AddRange(New Object() {"Frequent", "Occasional", "Rare"})
        Me.cboRecurrance.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboRecurrance.Size = New System.Drawing.Size(121, 20)
        Me.cboRecurrance.StyleController = Me.LayoutControl2
        Me.cboRecurrance.TabIndex = 14
        '
        'cboLossProtential
        '
        Me.cboLossProtential.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsIncidents, "Serverity", True))
        Me.cboLossProtential.EditValue = "Major"
        Me.cboLossProtential.Location = New System.Drawing.Point(148, 137)
        Me.cboLossProtential.MenuManager = Me.RibbonControl1
        Me.cboLossProtential.Name = "cboLossProtential"
        Me.cboLossProtential.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboLossProtential.Properties.Items.AddRange(New Object() {"Major", "Serious", "Minor"})
        Me.cboLossProtential.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboLossProtential.Size = New System.Drawing.Size(127, 20)
        Me.cboLossProtential.StyleController = Me.LayoutControl2
        Me.cboLossProtential.TabIndex = 13
        '
        'lblMedTreatment
        '
        Me.lblMedTreatment.Location = New System.Drawing.Point(24, 206)
        Me.lblMedTreatment.Name = "lblMedTreatment"
        Me.lblMedTreatment.Size = New System.Drawing.Size(203, 13)
        Me.lblMedTreatment.StyleController = Me.LayoutControl2
        Me.lblMedTreatment.TabIndex = 12
        Me.lblMedTreatment.Text = "What treatment was provided and by who"
        '
        'txtTreatment
        '
        Me.txtTreatment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "TreatmentProvided", True))
        Me.txtTreatment.Location = New System.Drawing.Point(24, 232)
        Me.txtTreatment.MenuManager = Me.RibbonControl1
        Me.txtTreatment.Name = "txtTreatment"
        Me.txtTreatment.Size = New System.Drawing.Size(946, 207)
        Me.txtTreatment.StyleController = Me.LayoutControl2
        Me.txtTreatment.TabIndex = 11
        Me.txtTreatment.UseOptimizedRendering = True
        '
        'btnMadeAssignment
        '
        Me.btnMadeAssignment.Location = New System.Drawing.Point(818, 43)
        Me.btnMadeAssignment.Name = "btnMadeAssignment"
        Me.btnMadeAssignment.Size = New System.Drawing.Size(103, 22)
        Me.btnMadeAssignment.StyleController = Me.LayoutControl2
        Me.btnMadeAssignment.TabIndex = 8
        Me.btnMadeAssignment.Text = "Select"
        '
        'lblAssignment
        '
        Me.lblAssignment.Location = New System.Drawing.Point(394, 43)
        Me.lblAssignment.Name = "lblAssignment"
        Me.lblAssignment.Size = New System.Drawing.Size(171, 13)
        Me.lblAssignment.StyleController = Me.LayoutControl2
        Me.lblAssignment.TabIndex = 7
        Me.lblAssignment.Text = "Person making the work assignment"
        '
        'txtMadeAssignment
        '
        Me.txtMadeAssignment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "MadeAssignment", True))
        Me.txtMadeAssignment.Location = New System.Drawing.Point(569, 43)
        Me.txtMadeAssignment.MenuManager = Me.RibbonControl1
        Me.txtMadeAssignment.Name = "txtMadeAssignment"
        Me.txtMadeAssignment.Size = New System.Drawing.Size(245, 20)
        Me.txtMadeAssignment.StyleController = Me.LayoutControl2
        Me.txtMadeAssignment.TabIndex = 6
        '
        'lblProcedures
        '
        Me.lblProcedures.Location = New System.Drawing.Point(24, 43)
        Me.lblProcedures.Name = "lblProcedures"
        Me.lblProcedures.Size = New System.Drawing.Size(208, 13)
        Me.lblProcedures.StyleController = Me.LayoutControl2
        Me.lblProcedures.TabIndex = 5
        Me.lblProcedures.Text = "Were any specific job procedures involved?"
        '
        'cboProcedures
        '
        Me.cboProcedures.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsIncidents, "JobProcedures", True))
        Me.cboProcedures.EditValue = "Yes"
        Me.cboProcedures.Location = New System.Drawing.Point(236, 43)
        Me.cboProcedures.MenuManager = Me.RibbonControl1
        Me.cboProcedures.Name = "cboProcedures"
        Me.cboProcedures.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboProcedures.Properties.Items.AddRange(New Object() {"Yes", "No"})
        Me.cboProcedures.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboProcedures.Size = New System.Drawing.Size(114, 20)
        Me.cboProcedures.StyleController = Me.LayoutControl2
        Me.cboProcedures.TabIndex = 4
        '
        'txtWorkInstructions
        '
        Me.txtWorkInstructions.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "JobInstructions", True))
        Me.txtWorkInstructions.Location = New System.Drawing.Point(296, 70)
        Me.txtWorkInstructions.MenuManager = Me.RibbonControl1
        Me.txtWorkInstructions.Name = "txtWorkInstructions"
        Me.txtWorkInstructions.Size = New System.Drawing.Size(674, 20)
        Me.txtWorkInstructions.StyleController = Me.LayoutControl2
        Me.txtWorkInstructions.TabIndex = 10
        '
        'lblInstructions
        '
        Me.lblInstructions.Location = New System.Drawing.Point(24, 70)
        Me.lblInstructions.Name = "lblInstructions"
        Me.lblInstructions.Size = New System.Drawing.Size(268, 13)
        Me.lblInstructions.StyleController = Me.LayoutControl2
        Me.lblInstructions.TabIndex = 9
        Me.lblInstructions.Text = "Instructions employee was given prior to starting work: "
        '
        'cboRootCause
        '
        Me.cboRootCause.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "RootCause", True))
        Me.cboRootCause.Location = New System.Drawing.Point(566, 137)
        Me.cboRootCause.MenuManager = Me.RibbonControl1
        Me.cboRootCause.Name = "cboRootCause"
        Me.cboRootCause.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboRootCause.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboRootCause.Size = New System.Drawing.Size(252, 20)
        Me.cboRootCause.StyleController = Me.LayoutControl2
        Me.cboRootCause.TabIndex = 15
        '
        'LayoutControlGroup2
        '
        Me.LayoutControlGroup2.CustomizationFormText = "LayoutControlGroup2"
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupJobProcedures, Me.groupTreatment, Me.groupRisk, Me.groupRootCause})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(994, 463)
        Me.LayoutControlGroup2.Text = "LayoutControlGroup2"
        Me.LayoutControlGroup2.TextVisible = False
        '
        'groupJobProcedures
        '
        Me.groupJobProcedures.CustomizationFormText = "Job Procedures"
        Me.groupJobProcedures.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblJob, Me.LayoutControlItem2, Me.LayoutControlItem3, Me.LayoutControlItem4, Me.LayoutControlItem5, Me.EmptySpaceItem2, Me.EmptySpaceItem3, Me.LayoutControlItem8, Me.LayoutControlItem7, Me.EmptySpaceItem4})
        Me.groupJobProcedures.Location = New System.Drawing.Point(0, 0)
        Me.groupJobProcedures.Name = "groupJobProcedures"
        Me.groupJobProcedures.Size = New System.Drawing.Size(974, 94)
        Me.groupJobProcedures.Text = "Job Procedures"
        '
        'lblJob
        '
        Me.lblJob.Control = Me.cboProcedures
        Me.lblJob.CustomizationFormText = "lblJob"
        Me.lblJob.Location = New System.Drawing.Point(212, 0)
        Me.lblJob.Name = "lblJob"
        Me.lblJob.Size = New System.Drawing.Size(118, 27)
        Me.lblJob.Text = "lblJob"
        Me.lblJob.TextSize = New System.Drawing.Size(0, 0)
        Me.lblJob.TextToControlDistance = 0
        Me.lblJob.TextVisible = False
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.lblProcedures
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(212, 17)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.txtMadeAssignment
        Me.LayoutControlItem3.CustomizationFormText = "lblmanager"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(545, 0)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(249, 27)
        Me.LayoutControlItem3.Text = "Person making the wo"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.lblAssignment
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(370, 0)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(175, 27)
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.btnMadeAssignment
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(794, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(107, 27)
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        '
        'EmptySpaceItem2
        '
        Me.EmptySpaceItem2.AllowHotTrack = False
        Me.EmptySpaceItem2.CustomizationFormText = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Location = New System.Drawing.Point(901, 0)
        Me.EmptySpaceItem2.Name = "EmptySpaceItem2"
        Me.EmptySpaceItem2.Size = New System.Drawing.Size(49, 27)
        Me.EmptySpaceItem2.Text = "EmptySpaceItem2"
        Me.EmptySpaceItem2.TextSize = New System.Drawing.Size(0, 0)
        '
        'EmptySpaceItem3
        '
        Me.EmptySpaceItem3.AllowHotTrack = False
        Me.EmptySpaceItem3.CustomizationFormText = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Location = New System.Drawing.Point(0, 17)
        Me.EmptySpaceItem3.Name = "EmptySpaceItem3"
        Me.EmptySpaceItem3.Size = New System.Drawing.Size(212, 10)
        Me.EmptySpaceItem3.Text = "EmptySpaceItem3"
        Me.EmptySpaceItem3.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem8
        '
        Me.LayoutControlItem8.Control = Me.txtWorkInstructions
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem8"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(272, 27)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(678, 24)
        Me.LayoutControlItem8.Text = "LayoutControlItem8"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextToControlDistance = 0
        Me.LayoutControlItem8.TextVisible = False
        '
        'LayoutControlItem7
        '
        Me.LayoutControlItem7.Control = Me.lblInstructions
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 27)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(272, 24)
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        '
        'EmptySpaceItem4
        '
        Me.EmptySpaceItem4.AllowHotTrack = False
        Me.EmptySpaceItem4.CustomizationFormText = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Location = New System.Drawing.Point(330, 0)
        Me.EmptySpaceItem4.Name = "EmptySpaceItem4"
        Me.EmptySpaceItem4.Size = New System.Drawing.Size(40, 27)
        Me.EmptySpaceItem4.Text = "EmptySpaceItem4"
        Me.EmptySpaceItem4.TextSize = New System.Drawing.Size(0, 0)
        '
        'groupTreatment
        '
        Me.groupTreatment.CustomizationFormText = "Medical Treatment Provided"
        Me.groupTreatment.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblMedical, Me.LayoutControlItem10, Me.LayoutControlItem16, Me.EmptySpaceItem7})
        Me.groupTreatment.Location = New System.Drawing.Point(0, 163)
        Me.groupTreatment.Name = "groupTreatment"
        Me.groupTreatment.Size = New System.Drawing.Size(974, 280)
        Me.groupTreatment.Text = "Medical Treatment Provided"
        '
        'lblMedical
        '
        Me.lblMedical.Control = Me.txtTreatment
        Me.lblMedical.CustomizationFormText = "lblMedical"
        Me.lblMedical.Location = New System.Drawing.Point(0, 26)
        Me.lblMedical.Name = "lblMedical"
        Me.lblMedical.Size = New System.Drawing.Size(950, 211)
        Me.lblMedical.Text = "lblMedical"
        Me.lblMedical.TextSize = New System.Drawing.Size(0, 0)
        Me.lblMedical.TextToControlDistance = 0
        Me.lblMedical.TextVisible = False
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.lblMedTreatment
        Me.LayoutControlItem10.CustomizationFormText = "LayoutControlItem10"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(207, 26)
        Me.LayoutControlItem10.Text = "LayoutControlItem10"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextToControlDistance = 0
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.btnEditTreatment
        Me.LayoutControlItem16.CustomizationFormText = "LayoutControlItem16"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(856, 0)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(94, 26)
        Me.LayoutControlItem16.Text = "LayoutControlItem16"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextToControlDistance = 0
        Me.LayoutControlItem16.TextVisible = False
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.CustomizationFormText = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(207, 0)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(649, 26)
        Me.EmptySpaceItem7.Text = "EmptySpaceItem7"
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'groupRisk
        '
        Me.groupRisk.CustomizationFormText = "Risk Evaluation"
        Me.groupRisk.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblLossProtential, Me.lblRecurrance, Me.EmptySpaceItem5})
        Me.groupRisk.Location = New System.Drawing.Point(0, 94)
        Me.groupRisk.Name = "groupRisk"
        Me.groupRisk.Size = New System.Drawing.Size(542, 69)
        Me.groupRisk.Text = "Risk Evaluation"
        '
        'lblLossProtential
        '
        Me.lblLossProtential.Control = Me.cboLossProtential
        Me.lblLossProtential.CustomizationFormText = "Loss Sererity Protential"
        Me.lblLossProtential.Location = New System.Drawing.Point(0, 0)
        Me.lblLossProtential.Name = "lblLossProtential"
        Me.lblLossProtential.Size = New System.Drawing.Size(255, 26)
        Me.lblLossProtential.Text = "Loss of Severity"
        Me.lblLossProtential.TextSize = New System.Drawing.Size(121, 13)
        '
        'lblRecurrance
        '
        Me.lblRecurrance.Control = Me.cboRecurrance
        Me.lblRecurrance.CustomizationFormText = "Probability of Recurrance"
        Me.lblRecurrance.Location = New System.Drawing.Point(269, 0)
        Me.lblRecurrance.Name = "lblRecurrance"
        Me.lblRecurrance.Size = New System.Drawing.Size(249, 26)
        Me.lblRecurrance.Text = "Probability of Recurrence"
        Me.lblRecurrance.TextSize = New System.Drawing.Size(121, 13)
        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.AllowHotTrack = False
        Me.EmptySpaceItem5.CustomizationFormText = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Location = New System.Drawing.Point(255, 0)
        Me.EmptySpaceItem5.Name = "EmptySpaceItem5"
        Me.EmptySpaceItem5.Size = New System.Drawing.Size(14, 26)
    End Sub

End Class
