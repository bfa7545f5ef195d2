Partial Class frmMainHR
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentBenefitsTabLayout()
        Me.dateLifeEligible.Location = New System.Drawing.Point(243, 182)
        Me.dateLifeEligible.MenuManager = Me.RibbonControl1
        Me.dateLifeEligible.Name = "dateLifeEligible"
        Me.dateLifeEligible.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateLifeEligible.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateLifeEligible.Size = New System.Drawing.Size(104, 20)
        Me.dateLifeEligible.StyleController = Me.LayoutControl3
        Me.dateLifeEligible.TabIndex = 21
        '
        'lblLifeInsurance
        '
        Me.lblLifeInsurance.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLifeInsurance.Location = New System.Drawing.Point(24, 182)
        Me.lblLifeInsurance.Name = "lblLifeInsurance"
        Me.lblLifeInsurance.Size = New System.Drawing.Size(134, 19)
        Me.lblLifeInsurance.StyleController = Me.LayoutControl3
        Me.lblLifeInsurance.TabIndex = 20
        Me.lblLifeInsurance.Text = "Life Insurance       "
        '
        'dateOtherWithdraw
        '
        Me.dateOtherWithdraw.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "OtherWithdraw", True))
        Me.dateOtherWithdraw.EditValue = Nothing
        Me.dateOtherWithdraw.Location = New System.Drawing.Point(623, 115)
        Me.dateOtherWithdraw.MenuManager = Me.RibbonControl1
        Me.dateOtherWithdraw.Name = "dateOtherWithdraw"
        Me.dateOtherWithdraw.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateOtherWithdraw.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateOtherWithdraw.Size = New System.Drawing.Size(103, 20)
        Me.dateOtherWithdraw.StyleController = Me.LayoutControl3
        Me.dateOtherWithdraw.TabIndex = 19
        '
        'dateOtherJoined
        '
        Me.dateOtherJoined.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "OtherJoin", True))
        Me.dateOtherJoined.EditValue = Nothing
        Me.dateOtherJoined.Location = New System.Drawing.Point(431, 115)
        Me.dateOtherJoined.MenuManager = Me.RibbonControl1
        Me.dateOtherJoined.Name = "dateOtherJoined"
        Me.dateOtherJoined.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateOtherJoined.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateOtherJoined.Size = New System.Drawing.Size(107, 20)
        Me.dateOtherJoined.StyleController = Me.LayoutControl3
        Me.dateOtherJoined.TabIndex = 18
        '
        'dateOtherEligible
        '
        Me.dateOtherEligible.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "OtherEligible", True))
        Me.dateOtherEligible.EditValue = Nothing
        Me.dateOtherEligible.Location = New System.Drawing.Point(244, 115)
        Me.dateOtherEligible.MenuManager = Me.RibbonControl1
        Me.dateOtherEligible.Name = "dateOtherEligible"
        Me.dateOtherEligible.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateOtherEligible.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateOtherEligible.Size = New System.Drawing.Size(102, 20)
        Me.dateOtherEligible.StyleController = Me.LayoutControl3
        Me.dateOtherEligible.TabIndex = 17
        '
        'lblOther
        '
        Me.lblOther.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblOther.Location = New System.Drawing.Point(24, 112)
        Me.lblOther.Name = "lblOther"
        Me.lblOther.Size = New System.Drawing.Size(40, 19)
        Me.lblOther.StyleController = Me.LayoutControl3
        Me.lblOther.TabIndex = 16
        Me.lblOther.Text = "Other"
        '
        'dateCreditWithdraw
        '
        Me.dateCreditWithdraw.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "CreditWithdraw", True))
        Me.dateCreditWithdraw.EditValue = Nothing
        Me.dateCreditWithdraw.Location = New System.Drawing.Point(623, 91)
        Me.dateCreditWithdraw.MenuManager = Me.RibbonControl1
        Me.dateCreditWithdraw.Name = "dateCreditWithdraw"
        Me.dateCreditWithdraw.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateCreditWithdraw.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateCreditWithdraw.Size = New System.Drawing.Size(103, 20)
        Me.dateCreditWithdraw.StyleController = Me.LayoutControl3
        Me.dateCreditWithdraw.TabIndex = 15
        '
        'dateCreditJoined
        '
        Me.dateCreditJoined.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "CreditJoin", True))
        Me.dateCreditJoined.EditValue = Nothing
        Me.dateCreditJoined.Location = New System.Drawing.Point(431, 91)
        Me.dateCreditJoined.MenuManager = Me.RibbonControl1
        Me.dateCreditJoined.Name = "dateCreditJoined"
        Me.dateCreditJoined.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateCreditJoined.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateCreditJoined.Size = New System.Drawing.Size(107, 20)
        Me.dateCreditJoined.StyleController = Me.LayoutControl3
        Me.dateCreditJoined.TabIndex = 14
        '
        'dateCreditUnionEligible
        '
        Me.dateCreditUnionEligible.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "CreditEligible", True))
        Me.dateCreditUnionEligible.EditValue = Nothing
        Me.dateCreditUnionEligible.Location = New System.Drawing.Point(244, 91)
        Me.dateCreditUnionEligible.MenuManager = Me.RibbonControl1
        Me.dateCreditUnionEligible.Name = "dateCreditUnionEligible"
        Me.dateCreditUnionEligible.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateCreditUnionEligible.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateCreditUnionEligible.Size = New System.Drawing.Size(102, 20)
        Me.dateCreditUnionEligible.StyleController = Me.LayoutControl3
        Me.dateCreditUnionEligible.TabIndex = 13
        '
        'lblCreditUnion
        '
        Me.lblCreditUnion.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreditUnion.Location = New System.Drawing.Point(24, 89)
        Me.lblCreditUnion.Name = "lblCreditUnion"
        Me.lblCreditUnion.Size = New System.Drawing.Size(89, 19)
        Me.lblCreditUnion.StyleController = Me.LayoutControl3
        Me.lblCreditUnion.TabIndex = 12
        Me.lblCreditUnion.Text = "Credit Union"
        '
        'date401Withdraw
        '
        Me.date401Withdraw.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "FourKWithdraw", True))
        Me.date401Withdraw.EditValue = Nothing
        Me.date401Withdraw.Location = New System.Drawing.Point(623, 67)
        Me.date401Withdraw.MenuManager = Me.RibbonControl1
        Me.date401Withdraw.Name = "date401Withdraw"
        Me.date401Withdraw.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.date401Withdraw.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.date401Withdraw.Size = New System.Drawing.Size(103, 20)
        Me.date401Withdraw.StyleController = Me.LayoutControl3
        Me.date401Withdraw.TabIndex = 11
        '
        'date401Joined
        '
        Me.date401Joined.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "FourKJoin", True))
        Me.date401Joined.EditValue = Nothing
        Me.date401Joined.Location = New System.Drawing.Point(431, 67)
        Me.date401Joined.MenuManager = Me.RibbonControl1
        Me.date401Joined.Name = "date401Joined"
        Me.date401Joined.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.date401Joined.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.date401Joined.Size = New System.Drawing.Size(107, 20)
        Me.date401Joined.StyleController = Me.LayoutControl3
        Me.date401Joined.TabIndex = 10
        '
        'date401Eligible
        '
        Me.date401Eligible.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "FourKEligible", True))
        Me.date401Eligible.EditValue = Nothing
        Me.date401Eligible.Location = New System.Drawing.Point(244, 67)
        Me.date401Eligible.MenuManager = Me.RibbonControl1
        Me.date401Eligible.Name = "date401Eligible"
        Me.date401Eligible.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.date401Eligible.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.date401Eligible.Size = New System.Drawing.Size(102, 20)
        Me.date401Eligible.StyleController = Me.LayoutControl3
        Me.date401Eligible.TabIndex = 9
        '
        'lbl401k
        '
        Me.lbl401k.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl401k.Location = New System.Drawing.Point(24, 66)
        Me.lbl401k.Name = "lbl401k"
        Me.lbl401k.Size = New System.Drawing.Size(43, 19)
        Me.lbl401k.StyleController = Me.LayoutControl3
        Me.lbl401k.TabIndex = 8
        Me.lbl401k.Text = "401-K"
        '
        'datePensionWithdraw
        '
        Me.datePensionWithdraw.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "PensionWithdraw", True))
        Me.datePensionWithdraw.EditValue = Nothing
        Me.datePensionWithdraw.Location = New System.Drawing.Point(623, 43)
        Me.datePensionWithdraw.MenuManager = Me.RibbonControl1
        Me.datePensionWithdraw.Name = "datePensionWithdraw"
        Me.datePensionWithdraw.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datePensionWithdraw.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.datePensionWithdraw.Size = New System.Drawing.Size(104, 20)
        Me.datePensionWithdraw.StyleController = Me.LayoutControl3
        Me.datePensionWithdraw.TabIndex = 7
        '
        'datePensionJoined
        '
        Me.datePensionJoined.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "PensionJoin", True))
        Me.datePensionJoined.EditValue = Nothing
        Me.datePensionJoined.Location = New System.Drawing.Point(431, 43)
        Me.datePensionJoined.MenuManager = Me.RibbonControl1
        Me.datePensionJoined.Name = "datePensionJoined"
        Me.datePensionJoined.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.datePensionJoined.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.datePensionJoined.Size = New System.Drawing.Size(107, 20)
        Me.datePensionJoined.StyleController = Me.LayoutControl3
        Me.datePensionJoined.TabIndex = 6
        '
        'DateEdit1
        '
        Me.DateEdit1.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsBenefits, "PensionEligible", True))
        Me.DateEdit1.EditValue = Nothing
        Me.DateEdit1.Location = New System.Drawing.Point(244, 43)
        Me.DateEdit1.MenuManager = Me.RibbonControl1
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit1.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit1.Size = New System.Drawing.Size(102, 20)
        Me.DateEdit1.StyleController = Me.LayoutControl3
        Me.DateEdit1.TabIndex = 5
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = New System.Drawing.Font("Tahoma", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LabelControl1.Location = New System.Drawing.Point(24, 43)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(135, 19)
        Me.LabelControl1.StyleController = Me.LayoutControl3
        Me.LabelControl1.TabIndex = 4
        Me.LabelControl1.Text = "Pension Plan         "
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.CustomizationFormText = "LayoutControlGroup4"
        Me.LayoutControlGroup4.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup4.GroupBordersVisible = False
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupFinancial, Me.groupInsurance, Me.groupDependents})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(1015, 507)
        Me.LayoutControlGroup4.Text = "LayoutControlGroup4"
        Me.LayoutControlGroup4.TextVisible = False
        '
        'groupFinancial
        '
        Me.groupFinancial.CustomizationFormText = "Financial Options"
        Me.groupFinancial.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem1, Me.lblPensionEligible, Me.lblPensionJoined, Me.lblPensionWithdrwn, Me.LayoutControlItem2, Me.lbl401Eligible, Me.lbl401Joined, Me.lbl401Withdrawn, Me.LayoutControlItem3, Me.lblCreditEligible, Me.lblCreditJoined, Me.lblCreditWithdraw, Me.LayoutControlItem4, Me.lblOtherEligible, Me.lblOtherJoined, Me.lblOtherWithdraw, Me.lblPensionPlan, Me.lbl401Plan, Me.lblCreditPlan, Me.lblOtherPlan})
        Me.groupFinancial.Location = New System.Drawing.Point(0, 0)
        Me.groupFinancial.Name = "groupFinancial"
        Me.groupFinancial.Size = New System.Drawing.Size(995, 139)
        Me.groupFinancial.Text = "Financial Options"
        '
        'LayoutControlItem1
        '
        Me.LayoutControlItem1.Control = Me.LabelControl1
        Me.LayoutControlItem1.CustomizationFormText = "LayoutControlItem1"
        Me.LayoutControlItem1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem1.Name = "LayoutControlItem1"
        Me.LayoutControlItem1.Size = New System.Drawing.Size(139, 23)
        Me.LayoutControlItem1.Text = "LayoutControlItem1"
        Me.LayoutControlItem1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem1.TextToControlDistance = 0
        Me.LayoutControlItem1.TextVisible = False
        '
        'lblPensionEligible
        '
        Me.lblPensionEligible.Control = Me.DateEdit1
        Me.lblPensionEligible.CustomizationFormText = "Date Pension Eligible"
        Me.lblPensionEligible.Location = New System.Drawing.Point(139, 0)
        Me.lblPensionEligible.Name = "lblPensionEligible"
        Me.lblPensionEligible.Size = New System.Drawing.Size(187, 24)
        Me.lblPensionEligible.Text = "Date Eligible"
        Me.lblPensionEligible.TextSize = New System.Drawing.Size(78, 13)
        '
        'lblPensionJoined
        '
        Me.lblPensionJoined.Control = Me.datePensionJoined
        Me.lblPensionJoined.CustomizationFormText = "Date Pension Joined"
        Me.lblPensionJoined.Location = New System.Drawing.Point(326, 0)
        Me.lblPensionJoined.Name = "lblPensionJoined"
        Me.lblPensionJoined.Size = New System.Drawing.Size(192, 24)
        Me.lblPensionJoined.Text = "Date Joined"
        Me.lblPensionJoined.TextSize = New System.Drawing.Size(78, 13)
        '
        'lblPensionWithdrwn
        '
        Me.lblPensionWithdrwn.Control = Me.datePensionWithdraw
        Me.lblPensionWithdrwn.CustomizationFormText = "Date Pension Withdrawn"
        Me.lblPensionWithdrwn.Location = New System.Drawing.Point(518, 0)
        Me.lblPensionWithdrwn.Name = "lblPensionWithdrwn"
        Me.lblPensionWithdrwn.Size = New System.Drawing.Size(189, 24)
        Me.lblPensionWithdrwn.Text = "Date Withdrawn"
        Me.lblPensionWithdrwn.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem2
        '
        Me.LayoutControlItem2.Control = Me.lbl401k
        Me.LayoutControlItem2.CustomizationFormText = "LayoutControlItem2"
        Me.LayoutControlItem2.Location = New System.Drawing.Point(0, 23)
        Me.LayoutControlItem2.Name = "LayoutControlItem2"
        Me.LayoutControlItem2.Size = New System.Drawing.Size(139, 23)
        Me.LayoutControlItem2.Text = "LayoutControlItem2"
        Me.LayoutControlItem2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem2.TextToControlDistance = 0
        Me.LayoutControlItem2.TextVisible = False
        '
        'lbl401Eligible
        '
        Me.lbl401Eligible.Control = Me.date401Eligible
        Me.lbl401Eligible.CustomizationFormText = "Date 401-K Eligible"
        Me.lbl401Eligible.Location = New System.Drawing.Point(139, 24)
        Me.lbl401Eligible.Name = "lbl401Eligible"
        Me.lbl401Eligible.Size = New System.Drawing.Size(187, 24)
        Me.lbl401Eligible.Text = "Date Eligible"
        Me.lbl401Eligible.TextSize = New System.Drawing.Size(78, 13)
        '
        'lbl401Joined
        '
        Me.lbl401Joined.Control = Me.date401Joined
        Me.lbl401Joined.CustomizationFormText = "Date 401-K Joined"
        Me.lbl401Joined.Location = New System.Drawing.Point(326, 24)
        Me.lbl401Joined.Name = "lbl401Joined"
        Me.lbl401Joined.Size = New System.Drawing.Size(192, 24)
        Me.lbl401Joined.Text = "Date Joined"
        Me.lbl401Joined.TextSize = New System.Drawing.Size(78, 13)
        '
        'lbl401Withdrawn
        '
        Me.lbl401Withdrawn.Control = Me.date401Withdraw
        Me.lbl401Withdrawn.CustomizationFormText = "Date 401-K Withdrawn"
        Me.lbl401Withdrawn.Location = New System.Drawing.Point(518, 24)
        Me.lbl401Withdrawn.Name = "lbl401Withdrawn"
        Me.lbl401Withdrawn.Size = New System.Drawing.Size(188, 24)
        Me.lbl401Withdrawn.Text = "Date Withdrawn"
        Me.lbl401Withdrawn.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem3
        '
        Me.LayoutControlItem3.Control = Me.lblCreditUnion
        Me.LayoutControlItem3.CustomizationFormText = "LayoutControlItem3"
        Me.LayoutControlItem3.Location = New System.Drawing.Point(0, 46)
        Me.LayoutControlItem3.Name = "LayoutControlItem3"
        Me.LayoutControlItem3.Size = New System.Drawing.Size(139, 23)
        Me.LayoutControlItem3.Text = "LayoutControlItem3"
        Me.LayoutControlItem3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem3.TextToControlDistance = 0
        Me.LayoutControlItem3.TextVisible = False
        '
        'lblCreditEligible
        '
        Me.lblCreditEligible.Control = Me.dateCreditUnionEligible
        Me.lblCreditEligible.CustomizationFormText = "Date Credit Union Eligible"
        Me.lblCreditEligible.Location = New System.Drawing.Point(139, 48)
        Me.lblCreditEligible.Name = "lblCreditEligible"
        Me.lblCreditEligible.Size = New System.Drawing.Size(187, 24)
        Me.lblCreditEligible.Text = "Date Eligible"
        Me.lblCreditEligible.TextSize = New System.Drawing.Size(78, 13)
        '
        'lblCreditJoined
        '
        Me.lblCreditJoined.Control = Me.dateCreditJoined
        Me.lblCreditJoined.CustomizationFormText = "Date Credit Union Joined"
        Me.lblCreditJoined.Location = New System.Drawing.Point(326, 48)
        Me.lblCreditJoined.Name = "lblCreditJoined"
        Me.lblCreditJoined.Size = New System.Drawing.Size(192, 24)
        Me.lblCreditJoined.Text = "Date Joined"
        Me.lblCreditJoined.TextSize = New System.Drawing.Size(78, 13)
        '
        'lblCreditWithdraw
        '
        Me.lblCreditWithdraw.Control = Me.dateCreditWithdraw
        Me.lblCreditWithdraw.CustomizationFormText = "Date Credit Union Withdrawn"
        Me.lblCreditWithdraw.Location = New System.Drawing.Point(518, 48)
        Me.lblCreditWithdraw.Name = "lblCreditWithdraw"
        Me.lblCreditWithdraw.Size = New System.Drawing.Size(188, 24)
        Me.lblCreditWithdraw.Text = "Date Withdrawn"
        Me.lblCreditWithdraw.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem4
        '
        Me.LayoutControlItem4.Control = Me.lblOther
        Me.LayoutControlItem4.CustomizationFormText = "LayoutControlItem4"
        Me.LayoutControlItem4.Location = New System.Drawing.Point(0, 69)
        Me.LayoutControlItem4.Name = "LayoutControlItem4"
        Me.LayoutControlItem4.Size = New System.Drawing.Size(139, 27)
        Me.LayoutControlItem4.Text = "LayoutControlItem4"
        Me.LayoutControlItem4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem4.TextToControlDistance = 0
        Me.LayoutControlItem4.TextVisible = False
        '
        'lblOtherEligible
        '
        Me.lblOtherEligible.Control = Me.dateOtherEligible
        Me.lblOtherEligible.CustomizationFormText = "Date Eligible"
        Me.lblOtherEligible.Location = New System.Drawing.Point(139, 72)
        Me.lblOtherEligible.Name = "lblOtherEligible"
        Me.lblOtherEligible.Size = New System.Drawing.Size(187, 24)
        Me.lblOtherEligible.Text = "Date Eligible"
        Me.lblOtherEligible.TextSize = New System.Drawing.Size(78, 13)
        '
        'lblOtherJoined
        '
        Me.lblOtherJoined.Control = Me.dateOtherJoined
        Me.lblOtherJoined.CustomizationFormText = "Date Joined"
        Me.lblOtherJoined.Location = New System.Drawing.Point(326, 72)
        Me.lblOtherJoined.Name = "lblOtherJoined"
        Me.lblOtherJoined.Size = New System.Drawing.Size(192, 24)
        Me.lblOtherJoined.Text = "Date Joined"
        Me.lblOtherJoined.TextSize = New System.Drawing.Size(78, 13)
        '
        'lblOtherWithdraw
        '
        Me.lblOtherWithdraw.Control = Me.dateOtherWithdraw
        Me.lblOtherWithdraw.CustomizationFormText = "Date Withdrawn"
        Me.lblOtherWithdraw.Location = New System.Drawing.Point(518, 72)
        Me.lblOtherWithdraw.Name = "lblOtherWithdraw"
        Me.lblOtherWithdraw.Size = New System.Drawing.Size(188, 24)
        Me.lblOtherWithdraw.Text = "Date Withdrawn"
        Me.lblOtherWithdraw.TextSize = New System.Drawing.Size(78, 13)
        '
        'lblPensionPlan
        '
        Me.lblPensionPlan.Control = Me.txtPensionPlan
        Me.lblPensionPlan.CustomizationFormText = "Plan"
        Me.lblPensionPlan.Location = New System.Drawing.Point(707, 0)
        Me.lblPensionPlan.Name = "lblPensionPlan"
        Me.lblPensionPlan.Size = New System.Drawing.Size(264, 24)
        Me.lblPensionPlan.Text = "Plan"
        Me.lblPensionPlan.TextSize = New System.Drawing.Size(78, 13)
        '
        'lbl401Plan
        '
        Me.lbl401Plan.Control = Me.txt401Plan
        Me.lbl401Plan.CustomizationFormText = "Plan"
        Me.lbl401Plan.Location = New System.Drawing.Point(706, 24)
        Me.lbl401Plan.Name = "lbl401Plan"
        Me.lbl401Plan.Size = New System.Drawing.Size(265, 24)
        Me.lbl401Plan.Text = "Plan"
        Me.lbl401Plan.TextSize = New System.Drawing.Size(78, 13)
        '
        'lblCreditPlan
        '
        Me.lblCreditPlan.Control = Me.txtCreditPlan
        Me.lblCreditPlan.CustomizationFormText = "Plan"
        Me.lblCreditPlan.Location = New System.Drawing.Point(706, 48)
        Me.lblCreditPlan.Name = "lblCreditPlan"
        Me.lblCreditPlan.Size = New System.Drawing.Size(265, 24)
        Me.lblCreditPlan.Text = "Plan"
        Me.lblCreditPlan.TextSize = New System.Drawing.Size(78, 13)
        '
        'lblOtherPlan
        '
        Me.lblOtherPlan.Control = Me.txtOtherPlan
        Me.lblOtherPlan.CustomizationFormText = "Plan"
        Me.lblOtherPlan.Location = New System.Drawing.Point(706, 72)
        Me.lblOtherPlan.Name = "lblOtherPlan"
        Me.lblOtherPlan.Size = New System.Drawing.Size(265, 24)
        Me.lblOtherPlan.Text = "Plan"
        Me.lblOtherPlan.TextSize = New System.Drawing.Size(78, 13)
        '
        'groupInsurance
        '
        Me.groupInsurance.CustomizationFormText = "LayoutControlGroup5"
        Me.groupInsurance.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem5, Me.lblLifeEligible, Me.lblLifeJoined, Me.lblLifeWithdraw, Me.LayoutControlItem6, Me.lblMedSelfEligible, Me.lblMedSelfJoined, Me.lblMedSelfWithdraw, Me.LayoutControlItem7, Me.lblMedDepEligible, Me.lblMedDepJoined, Me.lblMedDepWithdraw, Me.LayoutControlItem8, Me.lblOtherInsEligile, Me.lblOtherInsJoined, Me.lblOtherInsWithdraw, Me.lblLifePlan, Me.lblMedSelfPlan, Me.lblMedDepPlan, Me.lblOtherInsPlan})
        Me.groupInsurance.Location = New System.Drawing.Point(0, 139)
        Me.groupInsurance.Name = "groupInsurance"
        Me.groupInsurance.Size = New System.Drawing.Size(995, 139)
        Me.groupInsurance.Text = "Insurance Options"
        '
        'LayoutControlItem5
        '
        Me.LayoutControlItem5.Control = Me.lblLifeInsurance
        Me.LayoutControlItem5.CustomizationFormText = "LayoutControlItem5"
        Me.LayoutControlItem5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem5.Name = "LayoutControlItem5"
        Me.LayoutControlItem5.Size = New System.Drawing.Size(138, 23)
        Me.LayoutControlItem5.Text = "LayoutControlItem5"
        Me.LayoutControlItem5.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem5.TextToControlDistance = 0
        Me.LayoutControlItem5.TextVisible = False
        '
        'lblLifeEligible
        '
        Me.lblLifeEligible.Control = Me.dateLifeEligible
        Me.lblLifeEligible.CustomizationFormText = "Date Eligible"
        Me.lblLifeEligible.Location = New System.Drawing.Point(138, 0)
        Me.lblLifeEligible.Name = "lblLifeEligible"
        Me.lblLifeEligible.Size = New System.Drawing.Size(189, 24)
        Me.lblLifeEligible.Text = "Date Eligible"
        Me.lblLifeEligible.TextSize = New System.Drawing.Size(78, 13)
        '
        'lblLifeJoined
        '
        Me.lblLifeJoined.Control = Me.dateLifeJoined
        Me.lblLifeJoined.CustomizationFormText = "Date Joined"
        Me.lblLifeJoined.Location = New System.Drawing.Point(327, 0)
        Me.lblLifeJoined.Name = "lblLifeJoined"
        Me.lblLifeJoined.Size = New System.Drawing.Size(193, 24)
        Me.lblLifeJoined.Text = "Date Joined"
        Me.lblLifeJoined.TextSize = New System.Drawing.Size(78, 13)
        '
        'lblLifeWithdraw
        '
        Me.lblLifeWithdraw.Control = Me.dateLifeWithdraw
        Me.lblLifeWithdraw.CustomizationFormText = "Date Withdrawn"
        Me.lblLifeWithdraw.Location = New System.Drawing.Point(520, 0)
        Me.lblLifeWithdraw.Name = "lblLifeWithdraw"
        Me.lblLifeWithdraw.Size = New System.Drawing.Size(187, 24)
        Me.lblLifeWithdraw.Text = "Date Withdrawn"
        Me.lblLifeWithdraw.TextSize = New System.Drawing.Size(78, 13)
        '
        'LayoutControlItem6
        '
        Me.LayoutControlItem6.Control = Me.lblMedicalSelf
        Me.LayoutControlItem6.CustomizationFormText = "LayoutControlItem6"
        Me.LayoutControlItem6.Location = New System.Drawing.Point(0, 23)
        Me.LayoutControlItem6.Name = "LayoutControlItem6"
        Me.LayoutControlItem6.Size = New System.Drawing.Size(138, 23)
        Me.LayoutControlItem6.Text = "LayoutControlItem6"
        Me.LayoutControlItem6.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem6.TextToControlDistance = 0
        Me.LayoutControlItem6.TextVisible = False
        '
        'lblMedSelfEligible
        '
        Me.lblMedSelfEligible.Control = Me.dateMedSelfEligible
        Me.lblMedSelfEligible.CustomizationFormText = "Date Eligible"
        Me.lblMedSelfEligible.Location = New System.Drawing.Point(138, 24)
        Me.lblMedSelfEligible.Name = "lblMedSelfEligible"
        Me.lblMedSelfEligible.Size = New System.Drawing.Size(189, 24)
        Me.lblMedSelfEligible.Text = "Date Eligible"
        Me.lblMedSelfEligible.TextSize = New System.Drawing.Size(78, 13)
        '
        'lblMedSelfJoined
        '
        Me.lblMedSelfJoined.Control = Me.dateMedSelfJoined
        Me.lblMedSelfJoined.CustomizationFormText = "Date Joined"
        Me.lblMedSelfJoined.Location = New System.Drawing.Point(327, 24)
        Me.lblMedSelfJoined.Name = "lblMedSelfJoined"
        Me.lblMedSelfJoined.Size = New System.Drawing.Size(193, 24)
        Me.lblMedSelfJoined.Text = "Date Joined"
        Me.lblMedSelfJoined.TextSize = New System.Drawing.Size(78, 13)
        '
        'lblMedSelfWithdraw
        '
        Me.lblMedSelfWithdraw.Control = Me.dateMedSelfWithdraw
    End Sub

End Class
