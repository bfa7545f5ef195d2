Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.Utils

Partial Public Class frmMainHR
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentProfileTabLayout()
        Dim SuperToolTip45 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem45 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem45 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip46 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem46 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem46 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        '
        'cboSecuirtyClearance
        '
        Me.cboSecuirtyClearance.MenuManager = Me.RibbonControl1
        Me.cboSecuirtyClearance.Name = "cboSecuirtyClearance"
        Me.cboSecuirtyClearance.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSecuirtyClearance.Size = New System.Drawing.Size(165, 20)
        Me.cboSecuirtyClearance.StyleController = Me.tabProfile
        ToolTipTitleItem45.Text = "Security Clearance"
        ToolTipItem45.LeftIndent = 6
        ToolTipItem45.Text = "Indicates security clearance level"
        SuperToolTip45.Items.Add(ToolTipTitleItem45)
        SuperToolTip45.Items.Add(ToolTipItem45)
        Me.cboSecuirtyClearance.SuperTip = SuperToolTip45
        Me.cboSecuirtyClearance.TabIndex = 24
        '
        'cboSecuirityLevel
        '
        Me.cboSecuirityLevel.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "SecurityLevel", True))
        Me.cboSecuirityLevel.Location = New System.Drawing.Point(761, 330)
        Me.cboSecuirityLevel.MenuManager = Me.RibbonControl1
        Me.cboSecuirityLevel.Name = "cboSecuirityLevel"
        Me.cboSecuirityLevel.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSecuirityLevel.Size = New System.Drawing.Size(165, 20)
        Me.cboSecuirityLevel.StyleController = Me.tabProfile
        Me.cboSecuirityLevel.TabIndex = 25
        '
        'txtUser1
        '
        Me.txtUser1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field1", True))
        Me.txtUser1.Location = New System.Drawing.Point(372, 304)
        Me.txtUser1.MenuManager = Me.RibbonControl1
        Me.txtUser1.MinimumSize = New System.Drawing.Size(100, 22)
        Me.txtUser1.Name = "txtUser1"
        Me.txtUser1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser1.Size = New System.Drawing.Size(245, 20)
        Me.txtUser1.StyleController = Me.tabProfile
        Me.txtUser1.TabIndex = 33
        '
        'txtUser2
        '
        Me.txtUser2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field2", True))
        Me.txtUser2.Location = New System.Drawing.Point(372, 330)
        Me.txtUser2.MenuManager = Me.RibbonControl1
        Me.txtUser2.MinimumSize = New System.Drawing.Size(100, 22)
        Me.txtUser2.Name = "txtUser2"
        Me.txtUser2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser2.Size = New System.Drawing.Size(245, 20)
        Me.txtUser2.StyleController = Me.tabProfile
        Me.txtUser2.TabIndex = 37
        '
        'txtUser3
        '
        Me.txtUser3.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field3", True))
        Me.txtUser3.Location = New System.Drawing.Point(372, 356)
        Me.txtUser3.MenuManager = Me.RibbonControl1
        Me.txtUser3.Name = "txtUser3"
        Me.txtUser3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser3.Size = New System.Drawing.Size(245, 20)
        Me.txtUser3.StyleController = Me.tabProfile
        Me.txtUser3.TabIndex = 39
        '
        'txtUser4
        '
        Me.txtUser4.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field4", True))
        Me.txtUser4.Location = New System.Drawing.Point(372, 380)
        Me.txtUser4.MenuManager = Me.RibbonControl1
        Me.txtUser4.Name = "txtUser4"
        Me.txtUser4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser4.Size = New System.Drawing.Size(245, 20)
        Me.txtUser4.StyleController = Me.tabProfile
        Me.txtUser4.TabIndex = 41
        '
        'txtUser5
        '
        Me.txtUser5.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field5", True))
        Me.txtUser5.Location = New System.Drawing.Point(719, 304)
        Me.txtUser5.MenuManager = Me.RibbonControl1
        Me.txtUser5.Name = "txtUser5"
        Me.txtUser5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser5.Size = New System.Drawing.Size(260, 20)
        Me.txtUser5.StyleController = Me.tabProfile
        Me.txtUser5.TabIndex = 42
        '
        'txtUser6
        '
        Me.txtUser6.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field6", True))
        Me.txtUser6.Location = New System.Drawing.Point(719, 330)
        Me.txtUser6.MenuManager = Me.RibbonControl1
        Me.txtUser6.Name = "txtUser6"
        Me.txtUser6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser6.Size = New System.Drawing.Size(260, 20)
        Me.txtUser6.StyleController = Me.tabProfile
        Me.txtUser6.TabIndex = 34
        '
        'txtUser7
        '
        Me.txtUser7.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field7", True))
        Me.txtUser7.Location = New System.Drawing.Point(719, 356)
        Me.txtUser7.MenuManager = Me.RibbonControl1
        Me.txtUser7.Name = "txtUser7"
        Me.txtUser7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser7.Size = New System.Drawing.Size(260, 20)
        Me.txtUser7.StyleController = Me.tabProfile
        Me.txtUser7.TabIndex = 44
        '
        'txtUser8
        '
        Me.txtUser8.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsSpecial, "Field8", True))
        Me.txtUser8.Location = New System.Drawing.Point(719, 380)
        Me.txtUser8.MenuManager = Me.RibbonControl1
        Me.txtUser8.Name = "txtUser8"
        Me.txtUser8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.txtUser8.Size = New System.Drawing.Size(260, 20)
        Me.txtUser8.StyleController = Me.tabProfile
        Me.txtUser8.TabIndex = 47
        '
        'cboEmgRelation
        '
        Me.cboEmgRelation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsEmployees, "EmgRelation", True))
        Me.cboEmgRelation.Location = New System.Drawing.Point(432, 201)
        Me.cboEmgRelation.MenuManager = Me.RibbonControl1
        Me.cboEmgRelation.Name = "cboEmgRelation"
        Me.cboEmgRelation.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboEmgRelation.Properties.MaxLength = 30
        Me.cboEmgRelation.Size = New System.Drawing.Size(219, 20)
        Me.cboEmgRelation.StyleController = Me.tabProfile
        ToolTipTitleItem46.Text = "Relationship"
        ToolTipItem46.LeftIndent = 6
        ToolTipItem46.Text = "Contact's relationship to associate"
        SuperToolTip46.Items.Add(ToolTipTitleItem46)
        SuperToolTip46.Items.Add(ToolTipItem46)
        Me.cboEmgRelation.SuperTip = SuperToolTip46
        Me.cboEmgRelation.TabIndex = 17
        '
        'tabPrivate
        '
        Me.tabPrivate.CustomizationFormText = "tabPrivate"
        Me.tabPrivate.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.tabPrivate.GroupBordersVisible = False
        Me.tabPrivate.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupGeneral2, Me.groupPayroll, Me.groupEmergency, Me.TabbedControlGroup1})
        Me.tabPrivate.Location = New System.Drawing.Point(0, 0)
        Me.tabPrivate.Name = "tabPrivate"
        Me.tabPrivate.Size = New System.Drawing.Size(1015, 507)
        Me.tabPrivate.Text = "tabPrivate"
        Me.tabPrivate.TextVisible = False
        '
        'groupGeneral2
        '
        Me.groupGeneral2.CustomizationFormText = "LayoutControlGroup3"
        Me.groupGeneral2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblDOB, Me.lblSex, Me.lblDateHire, Me.lblStatus})
        Me.groupGeneral2.Location = New System.Drawing.Point(0, 0)
        Me.groupGeneral2.Name = "groupGeneral2"
        Me.groupGeneral2.Size = New System.Drawing.Size(995, 67)
        Me.groupGeneral2.Text = "General Information"
        '
        'lblDOB
        '
        Me.lblDOB.Control = Me.dateBirth
        Me.lblDOB.CustomizationFormText = "Date of Birth"
        Me.lblDOB.Location = New System.Drawing.Point(233, 0)
        Me.lblDOB.Name = "lblDOB"
        Me.lblDOB.Size = New System.Drawing.Size(236, 24)
        Me.lblDOB.Text = "Date of Birth"
        Me.lblDOB.TextSize = New System.Drawing.Size(95, 13)
        '
        'lblSex
        '
        Me.lblSex.Control = Me.cboSex
        Me.lblSex.CustomizationFormText = "Gender"
        Me.lblSex.Location = New System.Drawing.Point(469, 0)
        Me.lblSex.Name = "lblSex"
        Me.lblSex.Size = New System.Drawing.Size(241, 24)
        Me.lblSex.Text = "Gender"
        Me.lblSex.TextSize = New System.Drawing.Size(95, 13)
        '
        'lblDateHire
        '
        Me.lblDateHire.Control = Me.dateHire
        Me.lblDateHire.CustomizationFormText = "Date of Hire"
        Me.lblDateHire.Location = New System.Drawing.Point(0, 0)
        Me.lblDateHire.Name = "lblDateHire"
        Me.lblDateHire.Size = New System.Drawing.Size(233, 24)
        Me.lblDateHire.Text = "Date of Hire"
        Me.lblDateHire.TextSize = New System.Drawing.Size(95, 13)
        '
        'lblStatus
        '
        Me.lblStatus.Control = Me.cboStatus
        Me.lblStatus.CustomizationFormText = "Status"
        Me.lblStatus.Location = New System.Drawing.Point(710, 0)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(261, 24)
        Me.lblStatus.Text = "Status"
        Me.lblStatus.TextSize = New System.Drawing.Size(95, 13)
        '
        'groupPayroll
        '
        Me.groupPayroll.CustomizationFormText = "Payroll Information"
        Me.groupPayroll.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblPayRate, Me.lblSSNo, Me.lblMaritalStatus, Me.lblExemptions, Me.lblAddionalAmnt, Me.lblPayRoll1, Me.lblPayroll2, Me.lblPayroll3})
        Me.groupPayroll.Location = New System.Drawing.Point(0, 67)
        Me.groupPayroll.Name = "groupPayroll"
        Me.groupPayroll.Size = New System.Drawing.Size(995, 91)
        Me.groupPayroll.Text = "Payroll Information"
        '
        'lblPayRate
        '
        Me.lblPayRate.Control = Me.calcPayRate
        Me.lblPayRate.CustomizationFormText = "Pay Rate"
        Me.lblPayRate.Location = New System.Drawing.Point(0, 0)
        Me.lblPayRate.Name = "lblPayRate"
        Me.lblPayRate.Size = New System.Drawing.Size(231, 24)
        Me.lblPayRate.Text = "Pay Rate"
        Me.lblPayRate.TextSize = New System.Drawing.Size(95, 13)
        '
        'lblSSNo
        '
        Me.lblSSNo.Control = Me.txtSSNo
        Me.lblSSNo.CustomizationFormText = "Social Securty No."
        Me.lblSSNo.Location = New System.Drawing.Point(231, 0)
        Me.lblSSNo.Name = "lblSSNo"
        Me.lblSSNo.Size = New System.Drawing.Size(239, 24)
        Me.lblSSNo.Text = "Social Securty No."
        Me.lblSSNo.TextSize = New System.Drawing.Size(95, 13)
        '
        'lblMaritalStatus
        '
        Me.lblMaritalStatus.Control = Me.ComboBoxEdit1
        Me.lblMaritalStatus.CustomizationFormText = "Martial Status"
        Me.lblMaritalStatus.Location = New System.Drawing.Point(470, 0)
        Me.lblMaritalStatus.Name = "lblMaritalStatus"
        Me.lblMaritalStatus.Size = New System.Drawing.Size(236, 24)
        Me.lblMaritalStatus.Text = "Marital Status"
        Me.lblMaritalStatus.TextSize = New System.Drawing.Size(95, 13)
        '
        'lblExemptions
        '
        Me.lblExemptions.Control = Me.calcExemptions
        Me.lblExemptions.CustomizationFormText = "Exemptions Claimed"
        Me.lblExemptions.Location = New System.Drawing.Point(706, 0)
        Me.lblExemptions.Name = "lblExemptions"
        Me.lblExemptions.Size = New System.Drawing.Size(265, 24)
        Me.lblExemptions.Text = "Exemptions Claimed"
        Me.lblExemptions.TextSize = New System.Drawing.Size(95, 13)
        '
        'lblAddionalAmnt
        '
        Me.lblAddionalAmnt.Control = Me.CalcEdit1
        Me.lblAddionalAmnt.CustomizationFormText = "Additional Amount"
        Me.lblAddionalAmnt.Location = New System.Drawing.Point(0, 24)
        Me.lblAddionalAmnt.Name = "lblAddionalAmnt"
        Me.lblAddionalAmnt.Size = New System.Drawing.Size(231, 24)
        Me.lblAddionalAmnt.Text = "Additional Amount"
        Me.lblAddionalAmnt.TextSize = New System.Drawing.Size(95, 13)
        '
        'lblPayRoll1
        '
        Me.lblPayRoll1.Control = Me.txtPayroll1
        Me.lblPayRoll1.CustomizationFormText = "Payroll 1"
        Me.lblPayRoll1.Location = New System.Drawing.Point(231, 24)
        Me.lblPayRoll1.Name = "lblPayRoll1"
        Me.lblPayRoll1.Size = New System.Drawing.Size(239, 24)
        Me.lblPayRoll1.Text = "Payroll 1"
        Me.lblPayRoll1.TextSize = New System.Drawing.Size(95, 13)
        '
        'lblPayroll2
        '
        Me.lblPayroll2.Control = Me.txtPayroll2
        Me.lblPayroll2.CustomizationFormText = "Payroll 2"
        Me.lblPayroll2.Location = New System.Drawing.Point(470, 24)
        Me.lblPayroll2.Name = "lblPayroll2"
        Me.lblPayroll2.Size = New System.Drawing.Size(236, 24)
        Me.lblPayroll2.Text = "Payroll 2"
        Me.lblPayroll2.TextSize = New System.Drawing.Size(95, 13)
        '
        'lblPayroll3
        '
        Me.lblPayroll3.Control = Me.txtPayroll3
        Me.lblPayroll3.CustomizationFormText = "Payroll 3"
        Me.lblPayroll3.Location = New System.Drawing.Point(706, 24)
        Me.lblPayroll3.Name = "lblPayroll3"
        Me.lblPayroll3.Size = New System.Drawing.Size(265, 24)
        Me.lblPayroll3.Text = "Payroll 3"
        Me.lblPayroll3.TextSize = New System.Drawing.Size(95, 13)
        '
        'groupEmergency
        '
        Me.groupEmergency.CustomizationFormText = "Emergency Contact"
        Me.groupEmergency.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblEmgContact, Me.lblEmgRelation, Me.lblEmgPhone, Me.LayoutControlItem32})
        Me.groupEmergency.Location = New System.Drawing.Point(0, 158)
        Me.groupEmergency.Name = "groupEmergency"
        Me.groupEmergency.Size = New System.Drawing.Size(995, 69)
        Me.groupEmergency.Text = "Emergency Contact"
        '
        'lblEmgContact
        '
        Me.lblEmgContact.Control = Me.txtEmgContact
        Me.lblEmgContact.CustomizationFormText = "Contact Name"
        Me.lblEmgContact.Location = New System.Drawing.Point(0, 0)
        Me.lblEmgContact.Name = "lblEmgContact"
        Me.lblEmgContact.Size = New System.Drawing.Size(310, 26)
        Me.lblEmgContact.Text = "Contact Name"
        Me.lblEmgContact.TextSize = New System.Drawing.Size(95, 13)
        '
        'lblEmgRelation
        '
        Me.lblEmgRelation.Control = Me.cboEmgRelation
        Me.lblEmgRelation.CustomizationFormText = "Relationship"
        Me.lblEmgRelation.Location = New System.Drawing.Point(310, 0)
        Me.lblEmgRelation.Name = "lblEmgRelation"
        Me.lblEmgRelation.Size = New System.Drawing.Size(321, 26)
        Me.lblEmgRelation.Text = "Relationship"
        Me.lblEmgRelation.TextSize = New System.Drawing.Size(95, 13)
        '
        'LayoutControlItem32
        '
        Me.LayoutControlItem32.Control = Me.btnEmgRelation
        Me.LayoutControlItem32.CustomizationFormText = "LayoutControlItem32"
        Me.LayoutControlItem32.Location = New System.Drawing.Point(631, 0)
        Me.LayoutControlItem32.Name = "LayoutControlItem32"
        Me.LayoutControlItem32.Size = New System.Drawing.Size(79, 26)
        Me.LayoutControlItem32.Text = "LayoutControlItem32"
        Me.LayoutControlItem32.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem32.TextToControlDistance = 0
        Me.LayoutControlItem32.TextVisible = False
        '
        'TabbedControlGroup1
        '
        Me.TabbedControlGroup1.CustomizationFormText = "TabbedControlGroup1"
        Me.TabbedControlGroup1.Location = New System.Drawing.Point(0, 227)
        Me.TabbedControlGroup1.Name = "TabbedControlGroup1"
        Me.TabbedControlGroup1.SelectedTabPage = Me.groupTraining
        Me.TabbedControlGroup1.SelectedTabPageIndex = 1
        Me.TabbedControlGroup1.Size = New System.Drawing.Size(995, 260)
        Me.TabbedControlGroup1.TabPages.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupMiscellaneous, Me.groupTraining, Me.groupActivities, Me.groupUserFields})
        Me.TabbedControlGroup1.Text = "TabbedControlGroup1"
        '
        'groupMiscellaneous
        '
        Me.groupMiscellaneous.CustomizationFormText = "LayoutControlGroup5"
        Me.groupMiscellaneous.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupTermination, Me.groupChecklist, Me.groupSecurity})
        Me.groupMiscellaneous.Location = New System.Drawing.Point(0, 0)
        Me.groupMiscellaneous.Name = "groupMiscellaneous"
        Me.groupMiscellaneous.Size = New System.Drawing.Size(971, 214)
        Me.groupMiscellaneous.Text = "Miscellaneous"
        '
        'groupTermination
        '
        Me.groupTermination.CustomizationFormText = "LayoutControlGroup6"
        Me.groupTermination.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblDateTerminated, Me.lblReasonLeaving, Me.LayoutControlItem12, Me.EmptySpaceItem7})
        Me.groupTermination.Location = New System.Drawing.Point(287, 0)
        Me.groupTermination.Name = "groupTermination"
        Me.groupTermination.Size = New System.Drawing.Size(340, 214)
        Me.groupTermination.Text = "Termination Record"
        '
        'lblDateTerminated
        '
        Me.lblDateTerminated.Control = Me.dateTermination
        Me.lblDateTerminated.CustomizationFormText = "Date Terminated"
        Me.lblDateTerminated.Location = New System.Drawing.Point(0, 0)
        Me.lblDateTerminated.Name = "lblDateTerminated"
        Me.lblDateTerminated.Size = New System.Drawing.Size(198, 24)
        Me.lblDateTerminated.Text = "Date Terminated"
        Me.lblDateTerminated.TextSize = New System.Drawing.Size(95, 13)
        '
        'lblReasonLeaving
        '
        Me.lblReasonLeaving.Control = Me.txtReasonLeaving
        Me.lblReasonLeaving.CustomizationFormText = "Reason for Leaving"
        Me.lblReasonLeaving.Location = New System.Drawing.Point(0, 24)
        Me.lblReasonLeaving.Name = "lblReasonLeaving"
        Me.lblReasonLeaving.Size = New System.Drawing.Size(316, 24)
        Me.lblReasonLeaving.Text = "Reason for Leaving"
        Me.lblReasonLeaving.TextSize = New System.Drawing.Size(95, 13)
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.ckRehire
        Me.LayoutControlItem12.CustomizationFormText = "LayoutControlItem12"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 48)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(316, 123)
        Me.LayoutControlItem12.Text = "LayoutControlItem12"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextToControlDistance = 0
        Me.LayoutControlItem12.TextVisible = False
        '
        'EmptySpaceItem7
        '
        Me.EmptySpaceItem7.AllowHotTrack = False
        Me.EmptySpaceItem7.CustomizationFormText = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Location = New System.Drawing.Point(198, 0)
        Me.EmptySpaceItem7.Name = "EmptySpaceItem7"
        Me.EmptySpaceItem7.Size = New System.Drawing.Size(118, 24)
        Me.EmptySpaceItem7.Text = "EmptySpaceItem7"
        Me.EmptySpaceItem7.TextSize = New System.Drawing.Size(0, 0)
        '
        'groupChecklist
        '
        Me.groupChecklist.CustomizationFormText = "LayoutControlGroup7"
        Me.groupChecklist.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem10, Me.LayoutControlItem11, Me.LayoutControlItem13, Me.LayoutControlItem14})
        Me.groupChecklist.Location = New System.Drawing.Point(0, 0)
        Me.groupChecklist.Name = "groupChecklist"
        Me.groupChecklist.Size = New System.Drawing.Size(287, 214)
        Me.groupChecklist.Text = "Checklist"
        '
        'LayoutControlItem10
        '
        Me.LayoutControlItem10.Control = Me.ckInactive
        Me.LayoutControlItem10.CustomizationFormText = "LayoutControlItem10"
        Me.LayoutControlItem10.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem10.Name = "LayoutControlItem10"
        Me.LayoutControlItem10.Size = New System.Drawing.Size(263, 19)
        Me.LayoutControlItem10.Text = "LayoutControlItem10"
        Me.LayoutControlItem10.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem10.TextToControlDistance = 0
        Me.LayoutControlItem10.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.ckResume
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem11"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(0, 19)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(263, 19)
        Me.LayoutControlItem11.Text = "LayoutControlItem11"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextToControlDistance = 0
        Me.LayoutControlItem11.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.ckCitizenship
        Me.LayoutControlItem13.CustomizationFormText = "LayoutControlItem13"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 38)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(263, 19)
        Me.LayoutControlItem13.Text = "LayoutControlItem13"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextToControlDistance = 0
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.ckIsMechanic
        Me.LayoutControlItem14.CustomizationFormText = "LayoutControlItem14"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 57)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(263, 114)
        Me.LayoutControlItem14.Text = "LayoutControlItem14"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextToControlDistance = 0
        Me.LayoutControlItem14.TextVisible = False
        '
        'groupSecurity
        '
        Me.groupSecurity.CustomizationFormText = "Security"
        Me.groupSecurity.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblSecuirtyClearance, Me.lblSecuirityLevel, Me.lblDateGranted, Me.EmptySpaceItem8, Me.LayoutControlItem33, Me.LayoutControlItem34})
        Me.groupSecurity.Location = New System.Drawing.Point(627, 0)
        Me.groupSecurity.Name = "groupSecurity"
        Me.groupSecurity.Size = New System.Drawing.Size(344, 214)
        Me.groupSecurity.Text = "Security"
        '
        'lblSecuirtyClearance
        '
        Me.lblSecuirtyClearance.Control = Me.cboSecuirtyClearance
        Me.lblSecuirtyClearance.CustomizationFormText = "Secuirty Clearance"
        Me.lblSecuirtyClearance.Location = New System.Drawing.Point(0, 0)
        Me.lblSecuirtyClearance.Name = "lblSecuirtyClearance"
        Me.lblSecuirtyClearance.Size = New System.Drawing.Size(267, 26)
        Me.lblSecuirtyClearance.Text = "Secuirty Clearance"
        Me.lblSecuirtyClearance.TextSize = New System.Drawing.Size(95, 13)
        '
        'lblSecuirityLevel
        '
        Me.lblSecuirityLevel.Control = Me.cboSecuirityLevel
        Me.lblSecuirityLevel.CustomizationFormText = "LayoutControlItem13"
        Me.lblSecuirityLevel.Location = New System.Drawing.Point(0, 26)
        Me.lblSecuirityLevel.Name = "lblSecuirityLevel"
        Me.lblSecuirityLevel.Size = New System.Drawing.Size(267, 26)
        Me.lblSecuirityLevel.Text = "Secuirity Level"
        Me.lblSecuirityLevel.TextSize = New System.Drawing.Size(95, 13)
        '
        'lblDateGranted
        '
        Me.lblDateGranted.Control = Me.dateGranted
        Me.lblDateGranted.CustomizationFormText = "Date Granted"
        Me.lblDateGranted.Location = New System.Drawing.Point(0, 52)
        Me.lblDateGranted.Name = "lblDateGranted"
        Me.lblDateGranted.Size = New System.Drawing.Size(204, 119)
        Me.lblDateGranted.Text = "Date Granted"
        Me.lblDateGranted.TextSize = New System.Drawing.Size(95, 13)
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.CustomizationFormText = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(204, 52)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(116, 119)
        Me.EmptySpaceItem8.Text = "EmptySpaceItem8"
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'LayoutControlItem33
        '
        Me.LayoutControlItem33.Control = Me.btnSercuityClearance
        Me.LayoutControlItem33.CustomizationFormText = "LayoutControlItem33"
        Me.LayoutControlItem33.Location = New System.Drawing.Point(267, 0)
        Me.LayoutControlItem33.Name = "LayoutControlItem33"
        Me.LayoutControlItem33.Size = New System.Drawing.Size(53, 26)
        Me.LayoutControlItem33.Text = "LayoutControlItem33"
        Me.LayoutControlItem33.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem33.TextToControlDistance = 0
        Me.LayoutControlItem33.TextVisible = False
        '
        'LayoutControlItem34
        '
        Me.LayoutControlItem34.Control = Me.btnSecurityLevel
        Me.LayoutControlItem34.CustomizationFormText = "LayoutControlItem34"
        Me.LayoutControlItem34.Location = New System.Drawing.Point(267, 26)
        Me.LayoutControlItem34.Name = "LayoutControlItem34"
        Me.LayoutControlItem34.Size = New System.Drawing.Size(53, 26)
        Me.LayoutControlItem34.Text = "LayoutControlItem34"
        Me.LayoutControlItem34.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem34.TextToControlDistance = 0
        Me.LayoutControlItem34.TextVisible = False
        '
        'groupTraining
        '
        Me.groupTraining.CustomizationFormText = Act_Train
        Me.groupTraining.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblTraining, Me.LayoutControlItem36, Me.LayoutControlItem15})
        Me.groupTraining.Location = New System.Drawing.Point(0, 0)
        Me.groupTraining.Name = "groupTraining"
        Me.groupTraining.Size = New System.Drawing.Size(971, 214)
        Me.groupTraining.Text = Act_Train
        '
        'lblTraining
        '
        Me.lblTraining.Control = Me.gridTraining
        Me.lblTraining.CustomizationFormText = "lblTraining"
        Me.lblTraining.Location = New System.Drawing.Point(0, 0)
        Me.lblTraining.Name = "lblTraining"
        Me.lblTraining.Size = New System.Drawing.Size(766, 214)
        Me.lblTraining.Text = "lblTraining"
        Me.lblTraining.TextSize = New System.Drawing.Size(0, 0)
        Me.lblTraining.TextToControlDistance = 0
        Me.lblTraining.TextVisible = False
        '
        'LayoutControlItem36
        '
        Me.LayoutControlItem36.Control = Me.dataTraining
        Me.LayoutControlItem36.CustomizationFormText = "LayoutControlItem36"
        Me.LayoutControlItem36.Location = New System.Drawing.Point(766, 0)
        Me.LayoutControlItem36.Name = "LayoutControlItem36"
        Me.LayoutControlItem36.Size = New System.Drawing.Size(205, 23)
        Me.LayoutControlItem36.Text = "LayoutControlItem36"
        Me.LayoutControlItem36.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem36.TextToControlDistance = 0
        Me.LayoutControlItem36.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.btnEditTraining
        Me.LayoutControlItem15.CustomizationFormText = "LayoutControlItem15"
        Me.LayoutControlItem15.Location = New System.Drawing.Point(766, 23)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(205, 191)
        Me.LayoutControlItem15.Text = "LayoutControlItem15"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextToControlDistance = 0
        Me.LayoutControlItem15.TextVisible = False
        '
        'groupActivities
        '
        Me.groupActivities.CustomizationFormText = "Activities"
        Me.groupActivities.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblActivities, Me.LayoutControlItem35, Me.LayoutControlItem16})
        Me.groupActivities.Location = New System.Drawing.Point(0, 0)
        Me.groupActivities.Name = "groupActivities"
        Me.groupActivities.Size = New System.Drawing.Size(971, 214)
        Me.groupActivities.Text = "Activities"
        '
        'lblActivities
        '
        Me.lblActivities.Control = Me.gridActivities
        Me.lblActivities.CustomizationFormText = "lblActivities"
        Me.lblActivities.Location = New System.Drawing.Point(0, 0)
    End Sub

End Class
