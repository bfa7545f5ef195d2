Partial Class frmMainHR
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentUserFieldsAndBenefitsTab()
        '
        'lblActivities
        '
        Me.lblActivities.Name = "lblActivities"
        Me.lblActivities.Size = New System.Drawing.Size(781, 214)
        Me.lblActivities.Text = "lblActivities"
        Me.lblActivities.TextSize = New System.Drawing.Size(0, 0)
        Me.lblActivities.TextToControlDistance = 0
        Me.lblActivities.TextVisible = False
        '
        'LayoutControlItem35
        '
        Me.LayoutControlItem35.Control = Me.dataActivities
        Me.LayoutControlItem35.CustomizationFormText = "LayoutControlItem35"
        Me.LayoutControlItem35.Location = New System.Drawing.Point(781, 0)
        Me.LayoutControlItem35.Name = "LayoutControlItem35"
        Me.LayoutControlItem35.Size = New System.Drawing.Size(190, 23)
        Me.LayoutControlItem35.Text = "LayoutControlItem35"
        Me.LayoutControlItem35.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem35.TextToControlDistance = 0
        Me.LayoutControlItem35.TextVisible = False
        '
        'LayoutControlItem16
        '
        Me.LayoutControlItem16.Control = Me.btnEditSchedule
        Me.LayoutControlItem16.CustomizationFormText = "LayoutControlItem16"
        Me.LayoutControlItem16.Location = New System.Drawing.Point(781, 23)
        Me.LayoutControlItem16.Name = "LayoutControlItem16"
        Me.LayoutControlItem16.Size = New System.Drawing.Size(190, 191)
        Me.LayoutControlItem16.Text = "LayoutControlItem16"
        Me.LayoutControlItem16.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem16.TextToControlDistance = 0
        Me.LayoutControlItem16.TextVisible = False
        '
        'groupUserFields
        '
        Me.groupUserFields.CustomizationFormText = "User Fields"
        Me.groupUserFields.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupSpecialFields})
        Me.groupUserFields.Location = New System.Drawing.Point(0, 0)
        Me.groupUserFields.Name = "groupUserFields"
        Me.groupUserFields.Size = New System.Drawing.Size(971, 214)
        Me.groupUserFields.Text = "Special Fields"
        '
        'groupSpecialFields
        '
        Me.groupSpecialFields.CustomizationFormText = "Special Fields"
        Me.groupSpecialFields.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblUser1, Me.lblUser6, Me.lblUser2, Me.lblUser3, Me.lblUser4, Me.lblUser5, Me.lblUser7, Me.lblUser8, Me.LayoutControlItem38, Me.LayoutControlItem39})
        Me.groupSpecialFields.Location = New System.Drawing.Point(0, 0)
        Me.groupSpecialFields.Name = "groupSpecialFields"
        Me.groupSpecialFields.Size = New System.Drawing.Size(971, 214)
        Me.groupSpecialFields.Text = "Special Fields"
        '
        'lblUser1
        '
        Me.lblUser1.Control = Me.txtUser1
        Me.lblUser1.CustomizationFormText = "User Field 1"
        Me.lblUser1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title1", True))
        Me.lblUser1.Location = New System.Drawing.Point(238, 0)
        Me.lblUser1.Name = "lblUser1"
        Me.lblUser1.Size = New System.Drawing.Size(347, 26)
        Me.lblUser1.Text = "User Field 1"
        Me.lblUser1.TextSize = New System.Drawing.Size(95, 13)
        '
        'lblUser6
        '
        Me.lblUser6.Control = Me.txtUser6
        Me.lblUser6.CustomizationFormText = "User Field 6"
        Me.lblUser6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title6", True))
        Me.lblUser6.Location = New System.Drawing.Point(585, 26)
        Me.lblUser6.Name = "lblUser6"
        Me.lblUser6.Size = New System.Drawing.Size(362, 26)
        Me.lblUser6.Text = "User Field 6"
        Me.lblUser6.TextSize = New System.Drawing.Size(95, 13)
        '
        'lblUser2
        '
        Me.lblUser2.Control = Me.txtUser2
        Me.lblUser2.CustomizationFormText = "User Field 2"
        Me.lblUser2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title2", True))
        Me.lblUser2.Location = New System.Drawing.Point(238, 26)
        Me.lblUser2.Name = "lblUser2"
        Me.lblUser2.Size = New System.Drawing.Size(347, 26)
        Me.lblUser2.Text = "User Field 2"
        Me.lblUser2.TextSize = New System.Drawing.Size(95, 13)
        '
        'lblUser3
        '
        Me.lblUser3.Control = Me.txtUser3
        Me.lblUser3.CustomizationFormText = "User Field 3"
        Me.lblUser3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title3", True))
        Me.lblUser3.Location = New System.Drawing.Point(238, 52)
        Me.lblUser3.Name = "lblUser3"
        Me.lblUser3.Size = New System.Drawing.Size(347, 24)
        Me.lblUser3.Text = "User Field 3"
        Me.lblUser3.TextSize = New System.Drawing.Size(95, 13)
        '
        'lblUser4
        '
        Me.lblUser4.Control = Me.txtUser4
        Me.lblUser4.CustomizationFormText = "User Field 4"
        Me.lblUser4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title4", True))
        Me.lblUser4.Location = New System.Drawing.Point(238, 76)
        Me.lblUser4.Name = "lblUser4"
        Me.lblUser4.Size = New System.Drawing.Size(347, 95)
        Me.lblUser4.Text = "User Field 4"
        Me.lblUser4.TextSize = New System.Drawing.Size(95, 13)
        '
        'lblUser5
        '
        Me.lblUser5.Control = Me.txtUser5
        Me.lblUser5.CustomizationFormText = "User Field 5"
        Me.lblUser5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title5", True))
        Me.lblUser5.Location = New System.Drawing.Point(585, 0)
        Me.lblUser5.Name = "lblUser5"
        Me.lblUser5.Size = New System.Drawing.Size(362, 26)
        Me.lblUser5.Text = "User Field 5"
        Me.lblUser5.TextSize = New System.Drawing.Size(95, 13)
        '
        'lblUser7
        '
        Me.lblUser7.Control = Me.txtUser7
        Me.lblUser7.CustomizationFormText = "User Field 7"
        Me.lblUser7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title7", True))
        Me.lblUser7.Location = New System.Drawing.Point(585, 52)
        Me.lblUser7.Name = "lblUser7"
        Me.lblUser7.Size = New System.Drawing.Size(362, 24)
        Me.lblUser7.Text = "User Field 7"
        Me.lblUser7.TextSize = New System.Drawing.Size(95, 13)
        '
        'lblUser8
        '
        Me.lblUser8.Control = Me.txtUser8
        Me.lblUser8.CustomizationFormText = "User Field 8"
        Me.lblUser8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Title8", True))
        Me.lblUser8.Location = New System.Drawing.Point(585, 76)
        Me.lblUser8.Name = "lblUser8"
        Me.lblUser8.Size = New System.Drawing.Size(362, 95)
        Me.lblUser8.Text = "User Field 8"
        Me.lblUser8.TextSize = New System.Drawing.Size(95, 13)
        '
        'LayoutControlItem38
        '
        Me.LayoutControlItem38.Control = Me.gridSpecial
        Me.LayoutControlItem38.CustomizationFormText = "LayoutControlItem38"
        Me.LayoutControlItem38.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem38.Name = "LayoutControlItem38"
        Me.LayoutControlItem38.Size = New System.Drawing.Size(238, 148)
        Me.LayoutControlItem38.Text = "LayoutControlItem38"
        Me.LayoutControlItem38.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem38.TextToControlDistance = 0
        Me.LayoutControlItem38.TextVisible = False
        '
        'LayoutControlItem39
        '
        Me.LayoutControlItem39.Control = Me.dataSpecial
        Me.LayoutControlItem39.CustomizationFormText = "LayoutControlItem39"
        Me.LayoutControlItem39.Location = New System.Drawing.Point(0, 148)
        Me.LayoutControlItem39.Name = "LayoutControlItem39"
        Me.LayoutControlItem39.Size = New System.Drawing.Size(238, 23)
        Me.LayoutControlItem39.Text = "LayoutControlItem39"
        Me.LayoutControlItem39.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem39.TextToControlDistance = 0
        Me.LayoutControlItem39.TextVisible = False
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.btnEditDependant)
        Me.LayoutControl3.Controls.Add(Me.txtOtherInsPlan)
        Me.LayoutControl3.Controls.Add(Me.txtMedDepPlan)
        Me.LayoutControl3.Controls.Add(Me.txtMedSelfPlan)
        Me.LayoutControl3.Controls.Add(Me.txtLifePlan)
        Me.LayoutControl3.Controls.Add(Me.txtOtherPlan)
        Me.LayoutControl3.Controls.Add(Me.txtCreditPlan)
        Me.LayoutControl3.Controls.Add(Me.txt401Plan)
        Me.LayoutControl3.Controls.Add(Me.txtPensionPlan)
        Me.LayoutControl3.Controls.Add(Me.dataDependants)
        Me.LayoutControl3.Controls.Add(Me.gridDependants)
        Me.LayoutControl3.Controls.Add(Me.dateOtherInsWithdraw)
        Me.LayoutControl3.Controls.Add(Me.dateOtherInsJoined)
        Me.LayoutControl3.Controls.Add(Me.dateOtherInsEligile)
        Me.LayoutControl3.Controls.Add(Me.lblInsuranceOther)
        Me.LayoutControl3.Controls.Add(Me.dateMedDepWithdraw)
        Me.LayoutControl3.Controls.Add(Me.dateMedDepJoined)
        Me.LayoutControl3.Controls.Add(Me.dateMedDepEligible)
        Me.LayoutControl3.Controls.Add(Me.lblMedicalDependants)
        Me.LayoutControl3.Controls.Add(Me.dateMedSelfWithdraw)
        Me.LayoutControl3.Controls.Add(Me.dateMedSelfJoined)
        Me.LayoutControl3.Controls.Add(Me.dateMedSelfEligible)
        Me.LayoutControl3.Controls.Add(Me.lblMedicalSelf)
        Me.LayoutControl3.Controls.Add(Me.dateLifeWithdraw)
        Me.LayoutControl3.Controls.Add(Me.dateLifeJoined)
        Me.LayoutControl3.Controls.Add(Me.dateLifeEligible)
        Me.LayoutControl3.Controls.Add(Me.lblLifeInsurance)
        Me.LayoutControl3.Controls.Add(Me.dateOtherWithdraw)
        Me.LayoutControl3.Controls.Add(Me.dateOtherJoined)
        Me.LayoutControl3.Controls.Add(Me.dateOtherEligible)
        Me.LayoutControl3.Controls.Add(Me.lblOther)
        Me.LayoutControl3.Controls.Add(Me.dateCreditWithdraw)
        Me.LayoutControl3.Controls.Add(Me.dateCreditJoined)
        Me.LayoutControl3.Controls.Add(Me.dateCreditUnionEligible)
        Me.LayoutControl3.Controls.Add(Me.lblCreditUnion)
        Me.LayoutControl3.Controls.Add(Me.date401Withdraw)
        Me.LayoutControl3.Controls.Add(Me.date401Joined)
        Me.LayoutControl3.Controls.Add(Me.date401Eligible)
        Me.LayoutControl3.Controls.Add(Me.lbl401k)
        Me.LayoutControl3.Controls.Add(Me.datePensionWithdraw)
        Me.LayoutControl3.Controls.Add(Me.datePensionJoined)
        Me.LayoutControl3.Controls.Add(Me.DateEdit1)
        Me.LayoutControl3.Controls.Add(Me.LabelControl1)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.Root = Me.LayoutControlGroup4
        Me.LayoutControl3.Size = New System.Drawing.Size(1015, 507)
        Me.LayoutControl3.TabIndex = 0
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'btnEditDependant
        '
        Me.btnEditDependant.Location = New System.Drawing.Point(788, 344)
        Me.btnEditDependant.Name = "btnEditDependant"
        Me.btnEditDependant.Size = New System.Drawing.Size(203, 22)
        Me.btnEditDependant.StyleController = Me.LayoutControl3
        Me.btnEditDependant.TabIndex = 46
        Me.btnEditDependant.Text = "Edit Dependent"
        '
        'txtOtherInsPlan
        '
        Me.txtOtherInsPlan.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsBenefits, "InsPlan", True))
        Me.txtOtherInsPlan.Location = New System.Drawing.Point(812, 254)
        Me.txtOtherInsPlan.MenuManager = Me.RibbonControl1
        Me.txtOtherInsPlan.Name = "txtOtherInsPlan"
        Me.txtOtherInsPlan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtOtherInsPlan.Size = New System.Drawing.Size(179, 20)
        Me.txtOtherInsPlan.StyleController = Me.LayoutControl3
        Me.txtOtherInsPlan.TabIndex = 45
        '
        'bsBenefits
        '
        Me.bsBenefits.DataMember = "Benefits"
        Me.bsBenefits.DataSource = Me.MCMainDataSet
        '
        'txtMedDepPlan
        '
        Me.txtMedDepPlan.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsBenefits, "MedDepPlan", True))
        Me.txtMedDepPlan.Location = New System.Drawing.Point(812, 230)
        Me.txtMedDepPlan.MenuManager = Me.RibbonControl1
        Me.txtMedDepPlan.Name = "txtMedDepPlan"
        Me.txtMedDepPlan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtMedDepPlan.Size = New System.Drawing.Size(179, 20)
        Me.txtMedDepPlan.StyleController = Me.LayoutControl3
        Me.txtMedDepPlan.TabIndex = 44
        '
        'txtMedSelfPlan
        '
        Me.txtMedSelfPlan.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "MedicalPlan", True))
        Me.txtMedSelfPlan.Location = New System.Drawing.Point(812, 206)
        Me.txtMedSelfPlan.MenuManager = Me.RibbonControl1
        Me.txtMedSelfPlan.Name = "txtMedSelfPlan"
        Me.txtMedSelfPlan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtMedSelfPlan.Size = New System.Drawing.Size(179, 20)
        Me.txtMedSelfPlan.StyleController = Me.LayoutControl3
        Me.txtMedSelfPlan.TabIndex = 43
        '
        'txtLifePlan
        '
        Me.txtLifePlan.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsBenefits, "LifePlan", True))
        Me.txtLifePlan.Location = New System.Drawing.Point(812, 182)
        Me.txtLifePlan.MenuManager = Me.RibbonControl1
        Me.txtLifePlan.Name = "txtLifePlan"
        Me.txtLifePlan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtLifePlan.Size = New System.Drawing.Size(179, 20)
        Me.txtLifePlan.StyleController = Me.LayoutControl3
        Me.txtLifePlan.TabIndex = 42
        '
        'txtOtherPlan
        '
        Me.txtOtherPlan.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsBenefits, "OtherPlan", True))
        Me.txtOtherPlan.Location = New System.Drawing.Point(811, 115)
        Me.txtOtherPlan.MenuManager = Me.RibbonControl1
        Me.txtOtherPlan.Name = "txtOtherPlan"
        Me.txtOtherPlan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtOtherPlan.Size = New System.Drawing.Size(180, 20)
        Me.txtOtherPlan.StyleController = Me.LayoutControl3
        Me.txtOtherPlan.TabIndex = 41
        '
        'txtCreditPlan
        '
        Me.txtCreditPlan.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "CreditPlan", True))
        Me.txtCreditPlan.Location = New System.Drawing.Point(811, 91)
        Me.txtCreditPlan.MenuManager = Me.RibbonControl1
        Me.txtCreditPlan.Name = "txtCreditPlan"
        Me.txtCreditPlan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtCreditPlan.Size = New System.Drawing.Size(180, 20)
        Me.txtCreditPlan.StyleController = Me.LayoutControl3
        Me.txtCreditPlan.TabIndex = 40
        '
        'txt401Plan
        '
        Me.txt401Plan.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsBenefits, "FourKPlan", True))
        Me.txt401Plan.Location = New System.Drawing.Point(811, 67)
        Me.txt401Plan.MenuManager = Me.RibbonControl1
        Me.txt401Plan.Name = "txt401Plan"
        Me.txt401Plan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txt401Plan.Size = New System.Drawing.Size(180, 20)
        Me.txt401Plan.StyleController = Me.LayoutControl3
        Me.txt401Plan.TabIndex = 39
        '
        'txtPensionPlan
        '
        Me.txtPensionPlan.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "PensionPlan", True))
        Me.txtPensionPlan.Location = New System.Drawing.Point(812, 43)
        Me.txtPensionPlan.MenuManager = Me.RibbonControl1
        Me.txtPensionPlan.Name = "txtPensionPlan"
        Me.txtPensionPlan.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtPensionPlan.Size = New System.Drawing.Size(179, 20)
        Me.txtPensionPlan.StyleController = Me.LayoutControl3
        Me.txtPensionPlan.TabIndex = 38
        '
        'dataDependants
        '
        Me.dataDependants.DataSource = Me.bsDependants
        Me.dataDependants.Location = New System.Drawing.Point(788, 321)
        Me.dataDependants.Name = "dataDependants"
        Me.dataDependants.Size = New System.Drawing.Size(203, 19)
        Me.dataDependants.StyleController = Me.LayoutControl3
        Me.dataDependants.TabIndex = 37
        Me.dataDependants.Text = "DataNavigator1"
        '
        'bsDependants
        '
        Me.bsDependants.DataMember = "Dependants"
        Me.bsDependants.DataSource = Me.MCMainDataSet
        '
        'gridDependants
        '
        Me.gridDependants.DataSource = Me.bsDependants
        Me.gridDependants.Location = New System.Drawing.Point(24, 321)
        Me.gridDependants.MainView = Me.GridView1
        Me.gridDependants.MenuManager = Me.RibbonControl1
        Me.gridDependants.Name = "gridDependants"
        Me.gridDependants.Size = New System.Drawing.Size(760, 162)
        Me.gridDependants.TabIndex = 36
        Me.gridDependants.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUniqueID2, Me.colEmployID3, Me.colName1, Me.colDOB1, Me.colRelation, Me.colSSNo1, Me.colGender})
        Me.GridView1.GridControl = Me.gridDependants
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsCustomization.AllowGroup = False
        Me.GridView1.OptionsView.ShowGroupPanel = False
        '
        'colUniqueID2
        '
        Me.colUniqueID2.FieldName = "UniqueID"
        Me.colUniqueID2.Name = "colUniqueID2"
        Me.colUniqueID2.OptionsColumn.AllowEdit = False
        '
        'colEmployID3
        '
        Me.colEmployID3.FieldName = "EmployID"
        Me.colEmployID3.Name = "colEmployID3"
        Me.colEmployID3.OptionsColumn.AllowEdit = False
        '
        'colName1
        '
        Me.colName1.FieldName = "Name"
        Me.colName1.Name = "colName1"
        Me.colName1.OptionsColumn.AllowEdit = False
        Me.colName1.Visible = True
        Me.colName1.VisibleIndex = 0
        '
        'colDOB1
        '
        Me.colDOB1.FieldName = "DOB"
        Me.colDOB1.Name = "colDOB1"
        Me.colDOB1.OptionsColumn.AllowEdit = False
        Me.colDOB1.Visible = True
        Me.colDOB1.VisibleIndex = 1
        '
        'colRelation
        '
        Me.colRelation.FieldName = "Relation"
        Me.colRelation.Name = "colRelation"
        Me.colRelation.OptionsColumn.AllowEdit = False
        Me.colRelation.Visible = True
        Me.colRelation.VisibleIndex = 2
        '
        'colSSNo1
        '
        Me.colSSNo1.FieldName = "SSNo"
        Me.colSSNo1.Name = "colSSNo1"
        Me.colSSNo1.OptionsColumn.AllowEdit = False
        '
        'colGender
        '
        Me.colGender.FieldName = "Gender"
        Me.colGender.Name = "colGender"
        Me.colGender.OptionsColumn.AllowEdit = False
        Me.colGender.Visible = True
        Me.colGender.VisibleIndex = 3
        '
        'dateOtherInsWithdraw
        '
        Me.dateOtherInsWithdraw.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "InsWithdraw", True))
        Me.dateOtherInsWithdraw.EditValue = Nothing
        Me.dateOtherInsWithdraw.Location = New System.Drawing.Point(625, 254)
        Me.dateOtherInsWithdraw.MenuManager = Me.RibbonControl1
        Me.dateOtherInsWithdraw.Name = "dateOtherInsWithdraw"
        Me.dateOtherInsWithdraw.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateOtherInsWithdraw.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateOtherInsWithdraw.Size = New System.Drawing.Size(102, 20)
        Me.dateOtherInsWithdraw.StyleController = Me.LayoutControl3
        Me.dateOtherInsWithdraw.TabIndex = 35
        '
        'dateOtherInsJoined
        '
        Me.dateOtherInsJoined.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "InsJoin", True))
        Me.dateOtherInsJoined.EditValue = Nothing
        Me.dateOtherInsJoined.Location = New System.Drawing.Point(432, 254)
        Me.dateOtherInsJoined.MenuManager = Me.RibbonControl1
        Me.dateOtherInsJoined.Name = "dateOtherInsJoined"
        Me.dateOtherInsJoined.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateOtherInsJoined.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateOtherInsJoined.Size = New System.Drawing.Size(108, 20)
        Me.dateOtherInsJoined.StyleController = Me.LayoutControl3
        Me.dateOtherInsJoined.TabIndex = 34
        '
        'dateOtherInsEligile
        '
        Me.dateOtherInsEligile.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "InsEligible", True))
        Me.dateOtherInsEligile.EditValue = Nothing
        Me.dateOtherInsEligile.Location = New System.Drawing.Point(243, 254)
        Me.dateOtherInsEligile.MenuManager = Me.RibbonControl1
        Me.dateOtherInsEligile.Name = "dateOtherInsEligile"
        Me.dateOtherInsEligile.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateOtherInsEligile.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateOtherInsEligile.Size = New System.Drawing.Size(104, 20)
        Me.dateOtherInsEligile.StyleController = Me.LayoutControl3
        Me.dateOtherInsEligile.TabIndex = 33
        '
        'lblInsuranceOther
        '
        Me.lblInsuranceOther.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInsuranceOther.Location = New System.Drawing.Point(24, 251)
        Me.lblInsuranceOther.Name = "lblInsuranceOther"
        Me.lblInsuranceOther.Size = New System.Drawing.Size(114, 19)
        Me.lblInsuranceOther.StyleController = Me.LayoutControl3
        Me.lblInsuranceOther.TabIndex = 32
        Me.lblInsuranceOther.Text = "Other Insurance"
        '
        'dateMedDepWithdraw
        '
        Me.dateMedDepWithdraw.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "MedDepWithdraw", True))
        Me.dateMedDepWithdraw.EditValue = Nothing
        Me.dateMedDepWithdraw.Location = New System.Drawing.Point(625, 230)
        Me.dateMedDepWithdraw.MenuManager = Me.RibbonControl1
        Me.dateMedDepWithdraw.Name = "dateMedDepWithdraw"
        Me.dateMedDepWithdraw.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateMedDepWithdraw.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateMedDepWithdraw.Size = New System.Drawing.Size(102, 20)
        Me.dateMedDepWithdraw.StyleController = Me.LayoutControl3
        Me.dateMedDepWithdraw.TabIndex = 31
        '
        'dateMedDepJoined
        '
        Me.dateMedDepJoined.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "MedDepJoin", True))
        Me.dateMedDepJoined.EditValue = Nothing
        Me.dateMedDepJoined.Location = New System.Drawing.Point(432, 230)
        Me.dateMedDepJoined.MenuManager = Me.RibbonControl1
        Me.dateMedDepJoined.Name = "dateMedDepJoined"
        Me.dateMedDepJoined.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateMedDepJoined.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateMedDepJoined.Size = New System.Drawing.Size(108, 20)
        Me.dateMedDepJoined.StyleController = Me.LayoutControl3
        Me.dateMedDepJoined.TabIndex = 30
        '
        'dateMedDepEligible
        '
        Me.dateMedDepEligible.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "MedDepEligible", True))
        Me.dateMedDepEligible.EditValue = Nothing
        Me.dateMedDepEligible.Location = New System.Drawing.Point(243, 230)
        Me.dateMedDepEligible.MenuManager = Me.RibbonControl1
        Me.dateMedDepEligible.Name = "dateMedDepEligible"
        Me.dateMedDepEligible.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateMedDepEligible.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateMedDepEligible.Size = New System.Drawing.Size(104, 20)
        Me.dateMedDepEligible.StyleController = Me.LayoutControl3
        Me.dateMedDepEligible.TabIndex = 29
        '
        'lblMedicalDependants
        '
        Me.lblMedicalDependants.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMedicalDependants.Location = New System.Drawing.Point(24, 228)
        Me.lblMedicalDependants.Name = "lblMedicalDependants"
        Me.lblMedicalDependants.Size = New System.Drawing.Size(118, 19)
        Me.lblMedicalDependants.StyleController = Me.LayoutControl3
        Me.lblMedicalDependants.TabIndex = 28
        Me.lblMedicalDependants.Text = "Med-Dependants"
        '
        'dateMedSelfWithdraw
        '
        Me.dateMedSelfWithdraw.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "MedicalWithdraw", True))
        Me.dateMedSelfWithdraw.EditValue = Nothing
        Me.dateMedSelfWithdraw.Location = New System.Drawing.Point(625, 206)
        Me.dateMedSelfWithdraw.MenuManager = Me.RibbonControl1
        Me.dateMedSelfWithdraw.Name = "dateMedSelfWithdraw"
        Me.dateMedSelfWithdraw.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateMedSelfWithdraw.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateMedSelfWithdraw.Size = New System.Drawing.Size(102, 20)
        Me.dateMedSelfWithdraw.StyleController = Me.LayoutControl3
        Me.dateMedSelfWithdraw.TabIndex = 27
        '
        'dateMedSelfJoined
        '
        Me.dateMedSelfJoined.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "MedicalJoin", True))
        Me.dateMedSelfJoined.EditValue = Nothing
        Me.dateMedSelfJoined.Location = New System.Drawing.Point(432, 206)
        Me.dateMedSelfJoined.MenuManager = Me.RibbonControl1
        Me.dateMedSelfJoined.Name = "dateMedSelfJoined"
        Me.dateMedSelfJoined.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateMedSelfJoined.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateMedSelfJoined.Size = New System.Drawing.Size(108, 20)
        Me.dateMedSelfJoined.StyleController = Me.LayoutControl3
        Me.dateMedSelfJoined.TabIndex = 26
        '
        'dateMedSelfEligible
        '
        Me.dateMedSelfEligible.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "MedicalEligible", True))
        Me.dateMedSelfEligible.EditValue = Nothing
        Me.dateMedSelfEligible.Location = New System.Drawing.Point(243, 206)
        Me.dateMedSelfEligible.MenuManager = Me.RibbonControl1
        Me.dateMedSelfEligible.Name = "dateMedSelfEligible"
        Me.dateMedSelfEligible.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateMedSelfEligible.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateMedSelfEligible.Size = New System.Drawing.Size(104, 20)
        Me.dateMedSelfEligible.StyleController = Me.LayoutControl3
        Me.dateMedSelfEligible.TabIndex = 25
        '
        'lblMedicalSelf
        '
        Me.lblMedicalSelf.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMedicalSelf.Location = New System.Drawing.Point(24, 205)
        Me.lblMedicalSelf.Name = "lblMedicalSelf"
        Me.lblMedicalSelf.Size = New System.Drawing.Size(95, 19)
        Me.lblMedicalSelf.StyleController = Me.LayoutControl3
        Me.lblMedicalSelf.TabIndex = 24
        Me.lblMedicalSelf.Text = "Medical - Self"
        '
        'dateLifeWithdraw
        '
        Me.dateLifeWithdraw.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "LifeWithdraw", True))
        Me.dateLifeWithdraw.EditValue = Nothing
        Me.dateLifeWithdraw.Location = New System.Drawing.Point(625, 182)
        Me.dateLifeWithdraw.MenuManager = Me.RibbonControl1
        Me.dateLifeWithdraw.Name = "dateLifeWithdraw"
        Me.dateLifeWithdraw.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateLifeWithdraw.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateLifeWithdraw.Size = New System.Drawing.Size(102, 20)
        Me.dateLifeWithdraw.StyleController = Me.LayoutControl3
        Me.dateLifeWithdraw.TabIndex = 23
        '
        'dateLifeJoined
        '
        Me.dateLifeJoined.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "LifeJoin", True))
        Me.dateLifeJoined.EditValue = Nothing
        Me.dateLifeJoined.Location = New System.Drawing.Point(432, 182)
        Me.dateLifeJoined.MenuManager = Me.RibbonControl1
        Me.dateLifeJoined.Name = "dateLifeJoined"
        Me.dateLifeJoined.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateLifeJoined.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateLifeJoined.Size = New System.Drawing.Size(108, 20)
        Me.dateLifeJoined.StyleController = Me.LayoutControl3
        Me.dateLifeJoined.TabIndex = 22
        '
        'dateLifeEligible
        '
        Me.dateLifeEligible.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "LifeEligible", True))
        Me.dateLifeEligible.EditValue = Nothing
    End Sub

End Class
