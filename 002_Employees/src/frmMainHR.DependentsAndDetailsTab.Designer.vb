Partial Class frmMainHR
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentDependentsAndDetailsTab()
        Dim ToolTipTitleItem165 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem165 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip165 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem166 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem166 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip166 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem167 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem167 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip167 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem168 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem168 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip168 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem169 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem169 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip169 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem170 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem170 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip170 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem171 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem171 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip171 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem172 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem172 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip172 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem173 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem173 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip173 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem174 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem174 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip174 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem175 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem175 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip175 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem176 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem176 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip176 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem177 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem177 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip177 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem178 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem178 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip178 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem179 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem179 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip179 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem180 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem180 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip180 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem181 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem181 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip181 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem182 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem182 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip182 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem183 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem183 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip183 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem184 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem184 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip184 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem185 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem185 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip185 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem186 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem186 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip186 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem187 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem187 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip187 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem188 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem188 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip188 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Me.lblMedSelfWithdraw.CustomizationFormText = "Date Withdrawn"
        Me.lblMedSelfWithdraw.Location = New System.Drawing.Point(520, 24)
        Me.lblMedSelfWithdraw.Name = "lblMedSelfWithdraw"
        Me.lblMedSelfWithdraw.Size = New System.Drawing.Size(187, 24)
        Me.lblMedSelfWithdraw.Text = "Date Withdrawn"
        Me.lblMedSelfWithdraw.TextSize = New System.Drawing.Size(78, 13)
        Me.LayoutControlItem7.Control = Me.lblMedicalDependants
        Me.LayoutControlItem7.CustomizationFormText = "LayoutControlItem7"
        Me.LayoutControlItem7.Location = New System.Drawing.Point(0, 46)
        Me.LayoutControlItem7.Name = "LayoutControlItem7"
        Me.LayoutControlItem7.Size = New System.Drawing.Size(138, 23)
        Me.LayoutControlItem7.Text = "LayoutControlItem7"
        Me.LayoutControlItem7.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem7.TextToControlDistance = 0
        Me.LayoutControlItem7.TextVisible = False
        Me.lblMedDepEligible.Control = Me.dateMedDepEligible
        Me.lblMedDepEligible.CustomizationFormText = "Date Eligible"
        Me.lblMedDepEligible.Location = New System.Drawing.Point(138, 48)
        Me.lblMedDepEligible.Name = "lblMedDepEligible"
        Me.lblMedDepEligible.Size = New System.Drawing.Size(189, 24)
        Me.lblMedDepEligible.Text = "Date Eligible"
        Me.lblMedDepEligible.TextSize = New System.Drawing.Size(78, 13)
        Me.lblMedDepJoined.Control = Me.dateMedDepJoined
        Me.lblMedDepJoined.CustomizationFormText = "Date Joined"
        Me.lblMedDepJoined.Location = New System.Drawing.Point(327, 48)
        Me.lblMedDepJoined.Name = "lblMedDepJoined"
        Me.lblMedDepJoined.Size = New System.Drawing.Size(193, 24)
        Me.lblMedDepJoined.Text = "Date Joined"
        Me.lblMedDepJoined.TextSize = New System.Drawing.Size(78, 13)
        Me.lblMedDepWithdraw.Control = Me.dateMedDepWithdraw
        Me.lblMedDepWithdraw.CustomizationFormText = "Date Withdrawn"
        Me.lblMedDepWithdraw.Location = New System.Drawing.Point(520, 48)
        Me.lblMedDepWithdraw.Name = "lblMedDepWithdraw"
        Me.lblMedDepWithdraw.Size = New System.Drawing.Size(187, 24)
        Me.lblMedDepWithdraw.Text = "Date Withdrawn"
        Me.lblMedDepWithdraw.TextSize = New System.Drawing.Size(78, 13)
        Me.LayoutControlItem8.Control = Me.lblInsuranceOther
        Me.LayoutControlItem8.CustomizationFormText = "LayoutControlItem8"
        Me.LayoutControlItem8.Location = New System.Drawing.Point(0, 69)
        Me.LayoutControlItem8.Name = "LayoutControlItem8"
        Me.LayoutControlItem8.Size = New System.Drawing.Size(138, 27)
        Me.LayoutControlItem8.Text = "LayoutControlItem8"
        Me.LayoutControlItem8.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem8.TextToControlDistance = 0
        Me.LayoutControlItem8.TextVisible = False
        Me.lblOtherInsEligile.Control = Me.dateOtherInsEligile
        Me.lblOtherInsEligile.CustomizationFormText = "Date Eligible"
        Me.lblOtherInsEligile.Location = New System.Drawing.Point(138, 72)
        Me.lblOtherInsEligile.Name = "lblOtherInsEligile"
        Me.lblOtherInsEligile.Size = New System.Drawing.Size(189, 24)
        Me.lblOtherInsEligile.Text = "Date Eligible"
        Me.lblOtherInsEligile.TextSize = New System.Drawing.Size(78, 13)
        Me.lblOtherInsJoined.Control = Me.dateOtherInsJoined
        Me.lblOtherInsJoined.CustomizationFormText = "Date Joined"
        Me.lblOtherInsJoined.Location = New System.Drawing.Point(327, 72)
        Me.lblOtherInsJoined.Name = "lblOtherInsJoined"
        Me.lblOtherInsJoined.Size = New System.Drawing.Size(193, 24)
        Me.lblOtherInsJoined.Text = "Date Joined"
        Me.lblOtherInsJoined.TextSize = New System.Drawing.Size(78, 13)
        Me.lblOtherInsWithdraw.Control = Me.dateOtherInsWithdraw
        Me.lblOtherInsWithdraw.CustomizationFormText = "Date Withdrawn"
        Me.lblOtherInsWithdraw.Location = New System.Drawing.Point(520, 72)
        Me.lblOtherInsWithdraw.Name = "lblOtherInsWithdraw"
        Me.lblOtherInsWithdraw.Size = New System.Drawing.Size(187, 24)
        Me.lblOtherInsWithdraw.Text = "Date Withdrawn"
        Me.lblOtherInsWithdraw.TextSize = New System.Drawing.Size(78, 13)
        Me.lblLifePlan.Control = Me.txtLifePlan
        Me.lblLifePlan.CustomizationFormText = "Plan"
        Me.lblLifePlan.Location = New System.Drawing.Point(707, 0)
        Me.lblLifePlan.Name = "lblLifePlan"
        Me.lblLifePlan.Size = New System.Drawing.Size(264, 24)
        Me.lblLifePlan.Text = "Plan"
        Me.lblLifePlan.TextSize = New System.Drawing.Size(78, 13)
        Me.lblMedSelfPlan.Control = Me.txtMedSelfPlan
        Me.lblMedSelfPlan.CustomizationFormText = "Plan"
        Me.lblMedSelfPlan.Location = New System.Drawing.Point(707, 24)
        Me.lblMedSelfPlan.Name = "lblMedSelfPlan"
        Me.lblMedSelfPlan.Size = New System.Drawing.Size(264, 24)
        Me.lblMedSelfPlan.Text = "Plan"
        Me.lblMedSelfPlan.TextSize = New System.Drawing.Size(78, 13)
        Me.lblMedDepPlan.Control = Me.txtMedDepPlan
        Me.lblMedDepPlan.CustomizationFormText = "Plan"
        Me.lblMedDepPlan.Location = New System.Drawing.Point(707, 48)
        Me.lblMedDepPlan.Name = "lblMedDepPlan"
        Me.lblMedDepPlan.Size = New System.Drawing.Size(264, 24)
        Me.lblMedDepPlan.Text = "Plan"
        Me.lblMedDepPlan.TextSize = New System.Drawing.Size(78, 13)
        Me.lblOtherInsPlan.Control = Me.txtOtherInsPlan
        Me.lblOtherInsPlan.CustomizationFormText = "Plan"
        Me.lblOtherInsPlan.Location = New System.Drawing.Point(707, 72)
        Me.lblOtherInsPlan.Name = "lblOtherInsPlan"
        Me.lblOtherInsPlan.Size = New System.Drawing.Size(264, 24)
        Me.lblOtherInsPlan.Text = "Plan"
        Me.lblOtherInsPlan.TextSize = New System.Drawing.Size(78, 13)
        Me.groupDependents.CustomizationFormText = "Dependants"
        Me.groupDependents.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblDependants, Me.LayoutControlItem9, Me.LayoutControlItem37})
        Me.groupDependents.Location = New System.Drawing.Point(0, 278)
        Me.groupDependents.Name = "groupDependents"
        Me.groupDependents.Size = New System.Drawing.Size(995, 209)
        Me.groupDependents.Text = "Dependents"
        Me.lblDependants.Control = Me.gridDependants
        Me.lblDependants.CustomizationFormText = "lblDependants"
        Me.lblDependants.Location = New System.Drawing.Point(0, 0)
        Me.lblDependants.Name = "lblDependants"
        Me.lblDependants.Size = New System.Drawing.Size(764, 166)
        Me.lblDependants.Text = "lblDependants"
        Me.lblDependants.TextSize = New System.Drawing.Size(0, 0)
        Me.lblDependants.TextToControlDistance = 0
        Me.lblDependants.TextVisible = False
        Me.LayoutControlItem9.Control = Me.dataDependants
        Me.LayoutControlItem9.CustomizationFormText = "LayoutControlItem9"
        Me.LayoutControlItem9.Location = New System.Drawing.Point(764, 0)
        Me.LayoutControlItem9.Name = "LayoutControlItem9"
        Me.LayoutControlItem9.Size = New System.Drawing.Size(207, 23)
        Me.LayoutControlItem9.Text = "LayoutControlItem9"
        Me.LayoutControlItem9.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem9.TextToControlDistance = 0
        Me.LayoutControlItem9.TextVisible = False
        Me.LayoutControlItem37.Control = Me.btnEditDependant
        Me.LayoutControlItem37.CustomizationFormText = "LayoutControlItem37"
        Me.LayoutControlItem37.Location = New System.Drawing.Point(764, 23)
        Me.LayoutControlItem37.Name = "LayoutControlItem37"
        Me.LayoutControlItem37.Size = New System.Drawing.Size(207, 143)
        Me.LayoutControlItem37.Text = "LayoutControlItem37"
        Me.LayoutControlItem37.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem37.TextToControlDistance = 0
        Me.LayoutControlItem37.TextVisible = False
        Me.taDependants.ClearBeforeFill = True
        Me.tabBenifits.Controls.Add(Me.LayoutControl3)
        Me.tabBenifits.Name = "tabBenifits"
        Me.tabBenifits.Size = New System.Drawing.Size(1015, 507)
        Me.tabBenifits.Text = "Benefits - Dependents"
        Me.taSpecial.ClearBeforeFill = True
        Me.taHRActivities.ClearBeforeFill = True
        Me.taBenefits.ClearBeforeFill = True
        Me.taEmployees.ClearBeforeFill = True
        Me.btnCheckReference.Location = New System.Drawing.Point(287, 43)
        Me.btnCheckReference.Name = "btnCheckReference"
        Me.btnCheckReference.Size = New System.Drawing.Size(162, 22)
        Me.btnCheckReference.StyleController = Me.LayoutControl1
        ToolTipTitleItem165.Text = "Check Reference"
        ToolTipItem165.LeftIndent = 6
        ToolTipItem165.Text = "Check to see if the supplied reference is unique"
        SuperToolTip165.Items.Add(ToolTipTitleItem165)
        SuperToolTip165.Items.Add(ToolTipItem165)
        Me.btnCheckReference.SuperTip = SuperToolTip165
        Me.btnCheckReference.TabIndex = 27
        Me.btnCheckReference.Text = "Check Reference"
        Me.LayoutControl1.Controls.Add(Me.btnDepartment)
        Me.LayoutControl1.Controls.Add(Me.btnCheckReference)
        Me.LayoutControl1.Controls.Add(Me.btnAutoReference)
        Me.LayoutControl1.Controls.Add(Me.btnCrew)
        Me.LayoutControl1.Controls.Add(Me.btnReportsTo)
        Me.LayoutControl1.Controls.Add(Me.btnJobTitle)
        Me.LayoutControl1.Controls.Add(Me.txtMemo)
        Me.LayoutControl1.Controls.Add(Me.txtCountry)
        Me.LayoutControl1.Controls.Add(Me.txtPostal)
        Me.LayoutControl1.Controls.Add(Me.txtCity)
        Me.LayoutControl1.Controls.Add(Me.txtAddress2)
        Me.LayoutControl1.Controls.Add(Me.txtAddress1)
        Me.LayoutControl1.Controls.Add(Me.txtHomePhone)
        Me.LayoutControl1.Controls.Add(Me.txtMobilePhone)
        Me.LayoutControl1.Controls.Add(Me.txtExtension)
        Me.LayoutControl1.Controls.Add(Me.txtOfficePhone)
        Me.LayoutControl1.Controls.Add(Me.txtEMail)
        Me.LayoutControl1.Controls.Add(Me.picEmployee)
        Me.LayoutControl1.Controls.Add(Me.txtReportsTo)
        Me.LayoutControl1.Controls.Add(Me.txtName)
        Me.LayoutControl1.Controls.Add(Me.txtReference)
        Me.LayoutControl1.Controls.Add(Me.cboCrew)
        Me.LayoutControl1.Controls.Add(Me.cboJobTitle)
        Me.LayoutControl1.Controls.Add(Me.cboDepartment)
        Me.LayoutControl1.Controls.Add(Me.txtState)
        Me.LayoutControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl1.Name = "LayoutControl1"
        Me.LayoutControl1.Root = Me.tsbDetails
        Me.LayoutControl1.Size = New System.Drawing.Size(1015, 507)
        Me.LayoutControl1.TabIndex = 0
        Me.LayoutControl1.Text = "LayoutControl1"
        Me.btnDepartment.Location = New System.Drawing.Point(533, 95)
        Me.btnDepartment.Name = "btnDepartment"
        Me.btnDepartment.Size = New System.Drawing.Size(62, 22)
        Me.btnDepartment.StyleController = Me.LayoutControl1
        ToolTipTitleItem166.Text = "Select Department"
        ToolTipItem166.LeftIndent = 6
        ToolTipItem166.Text = "Select and assign department from a list"
        SuperToolTip166.Items.Add(ToolTipTitleItem166)
        SuperToolTip166.Items.Add(ToolTipItem166)
        Me.btnDepartment.SuperTip = SuperToolTip166
        Me.btnDepartment.TabIndex = 30
        Me.btnDepartment.Text = "Manage"
        Me.btnAutoReference.Location = New System.Drawing.Point(453, 43)
        Me.btnAutoReference.Name = "btnAutoReference"
        Me.btnAutoReference.Size = New System.Drawing.Size(142, 22)
        Me.btnAutoReference.StyleController = Me.LayoutControl1
        ToolTipTitleItem167.Text = "Auto Reference"
        ToolTipItem167.LeftIndent = 6
        ToolTipItem167.Text = "Creates a unique reference from associate's name"
        SuperToolTip167.Items.Add(ToolTipTitleItem167)
        SuperToolTip167.Items.Add(ToolTipItem167)
        Me.btnAutoReference.SuperTip = SuperToolTip167
        Me.btnAutoReference.TabIndex = 26
        Me.btnAutoReference.Text = "Auto Reference"
        Me.btnCrew.Location = New System.Drawing.Point(219, 95)
        Me.btnCrew.Name = "btnCrew"
        Me.btnCrew.Size = New System.Drawing.Size(64, 22)
        Me.btnCrew.StyleController = Me.LayoutControl1
        ToolTipTitleItem168.Text = "Select Crew"
        ToolTipItem168.LeftIndent = 6
        ToolTipItem168.Text = "Select and assign crew"
        SuperToolTip168.Items.Add(ToolTipTitleItem168)
        SuperToolTip168.Items.Add(ToolTipItem168)
        Me.btnCrew.SuperTip = SuperToolTip168
        Me.btnCrew.TabIndex = 24
        Me.btnCrew.Text = "Manage"
        Me.btnReportsTo.Location = New System.Drawing.Point(286, 121)
        Me.btnReportsTo.Name = "btnReportsTo"
        Me.btnReportsTo.Size = New System.Drawing.Size(53, 22)
        Me.btnReportsTo.StyleController = Me.LayoutControl1
        ToolTipTitleItem169.Text = "Select Supervisor"
        ToolTipItem169.LeftIndent = 6
        ToolTipItem169.Text = "Select and assign Reports to from a list of associates"
        SuperToolTip169.Items.Add(ToolTipTitleItem169)
        SuperToolTip169.Items.Add(ToolTipItem169)
        Me.btnReportsTo.SuperTip = SuperToolTip169
        Me.btnReportsTo.TabIndex = 23
        Me.btnReportsTo.Text = "Select"
        Me.btnJobTitle.Location = New System.Drawing.Point(534, 69)
        Me.btnJobTitle.Name = "btnJobTitle"
        Me.btnJobTitle.Size = New System.Drawing.Size(61, 22)
        Me.btnJobTitle.StyleController = Me.LayoutControl1
        ToolTipTitleItem170.Text = "Select Title"
        ToolTipItem170.LeftIndent = 6
        ToolTipItem170.Text = "Select job title from a list"
        SuperToolTip170.Items.Add(ToolTipTitleItem170)
        SuperToolTip170.Items.Add(ToolTipItem170)
        Me.btnJobTitle.SuperTip = SuperToolTip170
        Me.btnJobTitle.TabIndex = 25
        Me.btnJobTitle.Text = "Manage"
        Me.txtMemo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "recMemo", True))
        Me.txtMemo.Location = New System.Drawing.Point(623, 305)
        Me.txtMemo.MenuManager = Me.RibbonControl1
        Me.txtMemo.Name = "txtMemo"
        Me.txtMemo.Size = New System.Drawing.Size(368, 178)
        Me.txtMemo.StyleController = Me.LayoutControl1
        ToolTipTitleItem171.Text = "Memo"
        ToolTipItem171.LeftIndent = 6
        ToolTipItem171.Text = "General notes about selected employee"
        SuperToolTip171.Items.Add(ToolTipTitleItem171)
        SuperToolTip171.Items.Add(ToolTipItem171)
        Me.txtMemo.SuperTip = SuperToolTip171
        Me.txtMemo.TabIndex = 22
        Me.txtMemo.UseOptimizedRendering = True
        Me.txtCountry.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Country", True))
        Me.txtCountry.Location = New System.Drawing.Point(90, 377)
        Me.txtCountry.MenuManager = Me.RibbonControl1
        Me.txtCountry.Name = "txtCountry"
        Me.txtCountry.Properties.MaxLength = 30
        Me.txtCountry.Size = New System.Drawing.Size(247, 20)
        Me.txtCountry.StyleController = Me.LayoutControl1
        ToolTipTitleItem172.Text = "Country"
        ToolTipItem172.LeftIndent = 6
        ToolTipItem172.Text = "Country associate lives in"
        SuperToolTip172.Items.Add(ToolTipTitleItem172)
        SuperToolTip172.Items.Add(ToolTipItem172)
        Me.txtCountry.SuperTip = SuperToolTip172
        Me.txtCountry.TabIndex = 21
        Me.txtPostal.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "ZipCode", True))
        Me.txtPostal.Location = New System.Drawing.Point(407, 353)
        Me.txtPostal.MenuManager = Me.RibbonControl1
        Me.txtPostal.Name = "txtPostal"
        Me.txtPostal.Properties.MaxLength = 10
        Me.txtPostal.Size = New System.Drawing.Size(188, 20)
        Me.txtPostal.StyleController = Me.LayoutControl1
        ToolTipTitleItem173.Text = "Postal Code"
        ToolTipItem173.LeftIndent = 6
        ToolTipItem173.Text = "Assign postal code"
        SuperToolTip173.Items.Add(ToolTipTitleItem173)
        SuperToolTip173.Items.Add(ToolTipItem173)
        Me.txtPostal.SuperTip = SuperToolTip173
        Me.txtPostal.TabIndex = 20
        Me.txtCity.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "City", True))
        Me.txtCity.Location = New System.Drawing.Point(405, 329)
        Me.txtCity.MenuManager = Me.RibbonControl1
        Me.txtCity.Name = "txtCity"
        Me.txtCity.Properties.MaxLength = 30
        Me.txtCity.Size = New System.Drawing.Size(190, 20)
        Me.txtCity.StyleController = Me.LayoutControl1
        ToolTipTitleItem174.Text = "City"
        ToolTipItem174.LeftIndent = 6
        ToolTipItem174.Text = "Associate's residential city"
        SuperToolTip174.Items.Add(ToolTipTitleItem174)
        SuperToolTip174.Items.Add(ToolTipItem174)
        Me.txtCity.SuperTip = SuperToolTip174
        Me.txtCity.TabIndex = 18
        Me.txtAddress2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Address2", True))
        Me.txtAddress2.Location = New System.Drawing.Point(90, 329)
        Me.txtAddress2.MenuManager = Me.RibbonControl1
        Me.txtAddress2.Name = "txtAddress2"
        Me.txtAddress2.Properties.MaxLength = 30
        Me.txtAddress2.Size = New System.Drawing.Size(245, 20)
        Me.txtAddress2.StyleController = Me.LayoutControl1
        ToolTipTitleItem175.Text = "Address"
        ToolTipItem175.LeftIndent = 6
        ToolTipItem175.Text = "Associate's home address"
        SuperToolTip175.Items.Add(ToolTipTitleItem175)
        SuperToolTip175.Items.Add(ToolTipItem175)
        Me.txtAddress2.SuperTip = SuperToolTip175
        Me.txtAddress2.TabIndex = 17
        Me.txtAddress1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Address1", True))
        Me.txtAddress1.Location = New System.Drawing.Point(90, 305)
        Me.txtAddress1.MenuManager = Me.RibbonControl1
        Me.txtAddress1.Name = "txtAddress1"
        Me.txtAddress1.Properties.MaxLength = 30
        Me.txtAddress1.Size = New System.Drawing.Size(245, 20)
        Me.txtAddress1.StyleController = Me.LayoutControl1
        ToolTipTitleItem176.Text = "Address"
        ToolTipItem176.LeftIndent = 6
        ToolTipItem176.Text = "Associate's home address"
        SuperToolTip176.Items.Add(ToolTipTitleItem176)
        SuperToolTip176.Items.Add(ToolTipItem176)
        Me.txtAddress1.SuperTip = SuperToolTip176
        Me.txtAddress1.TabIndex = 16
        Me.txtHomePhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "HomePhone", True))
        Me.txtHomePhone.Location = New System.Drawing.Point(339, 238)
        Me.txtHomePhone.MenuManager = Me.RibbonControl1
        Me.txtHomePhone.Name = "txtHomePhone"
        Me.txtHomePhone.Properties.MaxLength = 15
        Me.txtHomePhone.Size = New System.Drawing.Size(256, 20)
        Me.txtHomePhone.StyleController = Me.LayoutControl1
        ToolTipTitleItem177.Text = "Phone Phone"
        ToolTipItem177.LeftIndent = 6
        ToolTipItem177.Text = "Associate's personal phone number"
        SuperToolTip177.Items.Add(ToolTipTitleItem177)
        SuperToolTip177.Items.Add(ToolTipItem177)
        Me.txtHomePhone.SuperTip = SuperToolTip177
        Me.txtHomePhone.TabIndex = 15
        Me.txtMobilePhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "MobilePhone", True))
        Me.txtMobilePhone.Location = New System.Drawing.Point(90, 238)
        Me.txtMobilePhone.MenuManager = Me.RibbonControl1
        Me.txtMobilePhone.Name = "txtMobilePhone"
        Me.txtMobilePhone.Properties.MaxLength = 15
        Me.txtMobilePhone.Size = New System.Drawing.Size(179, 20)
        Me.txtMobilePhone.StyleController = Me.LayoutControl1
        ToolTipTitleItem178.Text = "Mobile Phone"
        ToolTipItem178.LeftIndent = 6
        ToolTipItem178.Text = "Associate's mobile telephone number"
        SuperToolTip178.Items.Add(ToolTipTitleItem178)
        SuperToolTip178.Items.Add(ToolTipItem178)
        Me.txtMobilePhone.SuperTip = SuperToolTip178
        Me.txtMobilePhone.TabIndex = 14
        Me.txtExtension.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "OfficeExt", True))
        Me.txtExtension.Location = New System.Drawing.Point(339, 214)
        Me.txtExtension.MenuManager = Me.RibbonControl1
        Me.txtExtension.Name = "txtExtension"
        Me.txtExtension.Size = New System.Drawing.Size(256, 20)
        Me.txtExtension.StyleController = Me.LayoutControl1
        ToolTipTitleItem179.Text = "Extension"
        ToolTipItem179.LeftIndent = 6
        ToolTipItem179.Text = "Assigns the office phone number extension"
        SuperToolTip179.Items.Add(ToolTipTitleItem179)
        SuperToolTip179.Items.Add(ToolTipItem179)
        Me.txtExtension.SuperTip = SuperToolTip179
        Me.txtExtension.TabIndex = 13
        Me.txtOfficePhone.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "OfficePhone", True))
        Me.txtOfficePhone.Location = New System.Drawing.Point(90, 214)
        Me.txtOfficePhone.MenuManager = Me.RibbonControl1
        Me.txtOfficePhone.Name = "txtOfficePhone"
        Me.txtOfficePhone.Properties.MaxLength = 30
        Me.txtOfficePhone.Size = New System.Drawing.Size(179, 20)
        Me.txtOfficePhone.StyleController = Me.LayoutControl1
        ToolTipTitleItem180.Text = "Office Phone"
        ToolTipItem180.LeftIndent = 6
        ToolTipItem180.Text = "Associate's office phone number"
        SuperToolTip180.Items.Add(ToolTipTitleItem180)
        SuperToolTip180.Items.Add(ToolTipItem180)
        Me.txtOfficePhone.SuperTip = SuperToolTip180
        Me.txtOfficePhone.TabIndex = 12
        Me.txtEMail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Email", True))
        Me.txtEMail.Location = New System.Drawing.Point(90, 147)
        Me.txtEMail.MenuManager = Me.RibbonControl1
        Me.txtEMail.Name = "txtEMail"
        Me.txtEMail.Size = New System.Drawing.Size(249, 20)
        Me.txtEMail.StyleController = Me.LayoutControl1
        ToolTipTitleItem181.Text = "E-mail Address"
        ToolTipItem181.LeftIndent = 6
        ToolTipItem181.Text = "Associate electronic mail address"
        SuperToolTip181.Items.Add(ToolTipTitleItem181)
        SuperToolTip181.Items.Add(ToolTipItem181)
        Me.txtEMail.SuperTip = SuperToolTip181
        Me.txtEMail.TabIndex = 11
        Me.picEmployee.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.bsEmployees, "Picture", True))
        Me.picEmployee.Location = New System.Drawing.Point(701, 43)
        Me.picEmployee.MenuManager = Me.RibbonControl1
        Me.picEmployee.Name = "picEmployee"
        Me.picEmployee.Properties.SizeMode = DevExpress.XtraEditors.Controls.PictureSizeMode.Squeeze
        Me.picEmployee.Size = New System.Drawing.Size(224, 215)
        Me.picEmployee.StyleController = Me.LayoutControl1
        ToolTipTitleItem182.Text = "Associate's Picture"
        ToolTipItem182.LeftIndent = 6
        ToolTipItem182.Text = "Right mouse click for options"
        SuperToolTip182.Items.Add(ToolTipTitleItem182)
        SuperToolTip182.Items.Add(ToolTipItem182)
        Me.picEmployee.SuperTip = SuperToolTip182
        Me.picEmployee.TabIndex = 10
        Me.txtReportsTo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "ReportsTo", True))
        Me.txtReportsTo.Location = New System.Drawing.Point(90, 121)
        Me.txtReportsTo.MenuManager = Me.RibbonControl1
        Me.txtReportsTo.Name = "txtReportsTo"
        Me.txtReportsTo.Properties.MaxLength = 40
        Me.txtReportsTo.Size = New System.Drawing.Size(192, 20)
        Me.txtReportsTo.StyleController = Me.LayoutControl1
        ToolTipTitleItem183.Text = "Reports To"
        ToolTipItem183.LeftIndent = 6
        ToolTipItem183.Text = "Associate's supervisor"
        SuperToolTip183.Items.Add(ToolTipTitleItem183)
        SuperToolTip183.Items.Add(ToolTipItem183)
        Me.txtReportsTo.SuperTip = SuperToolTip183
        Me.txtReportsTo.TabIndex = 8
        Me.txtName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Name", True))
        Me.txtName.Location = New System.Drawing.Point(90, 69)
        Me.txtName.MenuManager = Me.RibbonControl1
        Me.txtName.Name = "txtName"
        Me.txtName.Properties.MaxLength = 40
        Me.txtName.Size = New System.Drawing.Size(194, 20)
        Me.txtName.StyleController = Me.LayoutControl1
        ToolTipTitleItem184.Text = "Full Name"
        ToolTipItem184.LeftIndent = 6
        ToolTipItem184.Text = "Full name of the associate" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        SuperToolTip184.Items.Add(ToolTipTitleItem184)
        SuperToolTip184.Items.Add(ToolTipItem184)
        Me.txtName.SuperTip = SuperToolTip184
        Me.txtName.TabIndex = 5
        Me.txtReference.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Reference", True))
        Me.txtReference.Location = New System.Drawing.Point(90, 43)
        Me.txtReference.MenuManager = Me.RibbonControl1
        Me.txtReference.Name = "txtReference"
        Me.txtReference.Properties.MaxLength = 30
        Me.txtReference.Size = New System.Drawing.Size(193, 20)
        Me.txtReference.StyleController = Me.LayoutControl1
        ToolTipTitleItem185.Text = "Associate's Reference"
        ToolTipItem185.LeftIndent = 6
        ToolTipItem185.Text = "Associate identification "
        SuperToolTip185.Items.Add(ToolTipTitleItem185)
        SuperToolTip185.Items.Add(ToolTipItem185)
        Me.txtReference.SuperTip = SuperToolTip185
        Me.txtReference.TabIndex = 4
        Me.cboCrew.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Crew", True))
        Me.cboCrew.Location = New System.Drawing.Point(90, 95)
        Me.cboCrew.MenuManager = Me.RibbonControl1
        Me.cboCrew.Name = "cboCrew"
        Me.cboCrew.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCrew.Properties.MaxLength = 30
        Me.cboCrew.Size = New System.Drawing.Size(125, 20)
        Me.cboCrew.StyleController = Me.LayoutControl1
        ToolTipTitleItem186.Text = "Shift/Crew"
        ToolTipItem186.LeftIndent = 6
        ToolTipItem186.Text = "Assigned shift or crew"
        SuperToolTip186.Items.Add(ToolTipTitleItem186)
        SuperToolTip186.Items.Add(ToolTipItem186)
        Me.cboCrew.SuperTip = SuperToolTip186
        Me.cboCrew.TabIndex = 9
        Me.cboJobTitle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "JobTitle", True))
        Me.cboJobTitle.Location = New System.Drawing.Point(354, 69)
        Me.cboJobTitle.MenuManager = Me.RibbonControl1
        Me.cboJobTitle.Name = "cboJobTitle"
        Me.cboJobTitle.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboJobTitle.Properties.MaxLength = 40
        Me.cboJobTitle.Size = New System.Drawing.Size(176, 20)
        Me.cboJobTitle.StyleController = Me.LayoutControl1
        ToolTipTitleItem187.Text = "Job Title"
        ToolTipItem187.LeftIndent = 6
        ToolTipItem187.Text = "Assoiciate's assigned position or job title"
        SuperToolTip187.Items.Add(ToolTipTitleItem187)
        SuperToolTip187.Items.Add(ToolTipItem187)
        Me.cboJobTitle.SuperTip = SuperToolTip187
        Me.cboJobTitle.TabIndex = 7
        Me.cboDepartment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "Department", True))
        Me.cboDepartment.Location = New System.Drawing.Point(353, 95)
        Me.cboDepartment.MenuManager = Me.RibbonControl1
        Me.cboDepartment.Name = "cboDepartment"
        Me.cboDepartment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboDepartment.Properties.MaxLength = 30
        Me.cboDepartment.Size = New System.Drawing.Size(176, 20)
        Me.cboDepartment.StyleController = Me.LayoutControl1
        ToolTipTitleItem188.Text = "Department"
        ToolTipItem188.LeftIndent = 6
        ToolTipItem188.Text = "Assigned department"
        SuperToolTip188.Items.Add(ToolTipTitleItem188)
        SuperToolTip188.Items.Add(ToolTipItem188)
        Me.cboDepartment.SuperTip = SuperToolTip188
        Me.cboDepartment.TabIndex = 29
        Me.txtState.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "State", True))
        Me.txtState.Location = New System.Drawing.Point(90, 353)
        Me.txtState.MenuManager = Me.RibbonControl1
        Me.txtState.Name = "txtState"
    End Sub
End Class
