Partial Class ucIncidents
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentCausesActionAndInvestigationTabs()

        '
        'EmptySpaceItem5
        '
        Me.EmptySpaceItem5.Text = "EmptySpaceItem5"
        Me.EmptySpaceItem5.TextSize = New System.Drawing.Size(0, 0)
        '
        'groupRootCause
        '
        Me.groupRootCause.CustomizationFormText = "Root Cause Assignment"
        Me.groupRootCause.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblRootCause, Me.LayoutControlItem11, Me.spaceRootCause})
        Me.groupRootCause.Location = New System.Drawing.Point(542, 94)
        Me.groupRootCause.Name = "groupRootCause"
        Me.groupRootCause.Size = New System.Drawing.Size(432, 69)
        Me.groupRootCause.Text = "Root Cause Assignment"
        '
        'lblRootCause
        '
        Me.lblRootCause.Control = Me.cboRootCause
        Me.lblRootCause.CustomizationFormText = "lblRootCause"
        Me.lblRootCause.Location = New System.Drawing.Point(0, 0)
        Me.lblRootCause.Name = "lblRootCause"
        Me.lblRootCause.Size = New System.Drawing.Size(256, 26)
        Me.lblRootCause.Text = "lblRootCause"
        Me.lblRootCause.TextSize = New System.Drawing.Size(0, 0)
        Me.lblRootCause.TextToControlDistance = 0
        Me.lblRootCause.TextVisible = False
        '
        'LayoutControlItem11
        '
        Me.LayoutControlItem11.Control = Me.btnRootCause
        Me.LayoutControlItem11.CustomizationFormText = "LayoutControlItem11"
        Me.LayoutControlItem11.Location = New System.Drawing.Point(256, 0)
        Me.LayoutControlItem11.Name = "LayoutControlItem11"
        Me.LayoutControlItem11.Size = New System.Drawing.Size(107, 26)
        Me.LayoutControlItem11.Text = "LayoutControlItem11"
        Me.LayoutControlItem11.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem11.TextToControlDistance = 0
        Me.LayoutControlItem11.TextVisible = False
        '
        'spaceRootCause
        '
        Me.spaceRootCause.AllowHotTrack = False
        Me.spaceRootCause.CustomizationFormText = "btnRootCause"
        Me.spaceRootCause.Location = New System.Drawing.Point(363, 0)
        Me.spaceRootCause.Name = "spaceRootCause"
        Me.spaceRootCause.Size = New System.Drawing.Size(45, 26)
        Me.spaceRootCause.Text = "spaceRootCause"
        Me.spaceRootCause.TextSize = New System.Drawing.Size(0, 0)
        '
        'tabCauses
        '
        Me.tabCauses.Controls.Add(Me.LayoutControl3)
        Me.tabCauses.Name = "tabCauses"
        Me.tabCauses.Size = New System.Drawing.Size(994, 463)
        Me.tabCauses.Text = "Causes"
        '
        'LayoutControl3
        '
        Me.LayoutControl3.Controls.Add(Me.btnEditBasicCause)
        Me.LayoutControl3.Controls.Add(Me.btnEditImmediate)
        Me.LayoutControl3.Controls.Add(Me.lblBasic)
        Me.LayoutControl3.Controls.Add(Me.txtBasicCauses)
        Me.LayoutControl3.Controls.Add(Me.lblImmediate)
        Me.LayoutControl3.Controls.Add(Me.txtImmediateCause)
        Me.LayoutControl3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl3.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl3.Name = "LayoutControl3"
        Me.LayoutControl3.Root = Me.LayoutControlGroup4
        Me.LayoutControl3.Size = New System.Drawing.Size(994, 463)
        Me.LayoutControl3.TabIndex = 0
        Me.LayoutControl3.Text = "LayoutControl3"
        '
        'btnEditBasicCause
        '
        Me.btnEditBasicCause.Location = New System.Drawing.Point(874, 260)
        Me.btnEditBasicCause.Name = "btnEditBasicCause"
        Me.btnEditBasicCause.Size = New System.Drawing.Size(96, 22)
        Me.btnEditBasicCause.StyleController = Me.LayoutControl3
        Me.btnEditBasicCause.TabIndex = 9
        Me.btnEditBasicCause.Text = "Edit"
        '
        'btnEditImmediate
        '
        Me.btnEditImmediate.Location = New System.Drawing.Point(878, 43)
        Me.btnEditImmediate.Name = "btnEditImmediate"
        Me.btnEditImmediate.Size = New System.Drawing.Size(92, 22)
        Me.btnEditImmediate.StyleController = Me.LayoutControl3
        Me.btnEditImmediate.TabIndex = 8
        Me.btnEditImmediate.Text = "Edit"
        '
        'lblBasic
        '
        Me.lblBasic.Location = New System.Drawing.Point(24, 260)
        Me.lblBasic.Name = "lblBasic"
        Me.lblBasic.Size = New System.Drawing.Size(335, 13)
        Me.lblBasic.StyleController = Me.LayoutControl3
        Me.lblBasic.TabIndex = 7
        Me.lblBasic.Text = "What was the underlying causes? (personal factors, job factors, etc.)"
        '
        'txtBasicCauses
        '
        Me.txtBasicCauses.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "BasicCause", True))
        Me.txtBasicCauses.Location = New System.Drawing.Point(24, 286)
        Me.txtBasicCauses.MenuManager = Me.RibbonControl1
        Me.txtBasicCauses.Name = "txtBasicCauses"
        Me.txtBasicCauses.Size = New System.Drawing.Size(946, 153)
        Me.txtBasicCauses.StyleController = Me.LayoutControl3
        Me.txtBasicCauses.TabIndex = 6
        Me.txtBasicCauses.UseOptimizedRendering = True
        '
        'lblImmediate
        '
        Me.lblImmediate.Location = New System.Drawing.Point(24, 43)
        Me.lblImmediate.Name = "lblImmediate"
        Me.lblImmediate.Size = New System.Drawing.Size(278, 13)
        Me.lblImmediate.StyleController = Me.LayoutControl3
        Me.lblImmediate.TabIndex = 5
        Me.lblImmediate.Text = "What substandard acts or conditions caused this incident?"
        '
        'txtImmediateCause
        '
        Me.txtImmediateCause.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "ImmediateCause", True))
        Me.txtImmediateCause.Location = New System.Drawing.Point(24, 69)
        Me.txtImmediateCause.MenuManager = Me.RibbonControl1
        Me.txtImmediateCause.Name = "txtImmediateCause"
        Me.txtImmediateCause.Size = New System.Drawing.Size(946, 144)
        Me.txtImmediateCause.StyleController = Me.LayoutControl3
        Me.txtImmediateCause.TabIndex = 4
        Me.txtImmediateCause.UseOptimizedRendering = True
        '
        'LayoutControlGroup4
        '
        Me.LayoutControlGroup4.CustomizationFormText = "LayoutControlGroup4"
        Me.LayoutControlGroup4.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup4.GroupBordersVisible = False
        Me.LayoutControlGroup4.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupImmediateCause, Me.groupBasicCauses})
        Me.LayoutControlGroup4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup4.Name = "LayoutControlGroup4"
        Me.LayoutControlGroup4.Size = New System.Drawing.Size(994, 463)
        Me.LayoutControlGroup4.Text = "LayoutControlGroup4"
        Me.LayoutControlGroup4.TextVisible = False
        '
        'groupImmediateCause
        '
        Me.groupImmediateCause.CustomizationFormText = "Immediate Cause"
        Me.groupImmediateCause.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblImmediateCause, Me.LayoutControlItem12, Me.LayoutControlItem17, Me.EmptySpaceItem8})
        Me.groupImmediateCause.Location = New System.Drawing.Point(0, 0)
        Me.groupImmediateCause.Name = "groupImmediateCause"
        Me.groupImmediateCause.Size = New System.Drawing.Size(974, 217)
        Me.groupImmediateCause.Text = "Immediate Cause"
        '
        'lblImmediateCause
        '
        Me.lblImmediateCause.Control = Me.txtImmediateCause
        Me.lblImmediateCause.CustomizationFormText = "lblImmediateCause"
        Me.lblImmediateCause.Location = New System.Drawing.Point(0, 26)
        Me.lblImmediateCause.Name = "lblImmediateCause"
        Me.lblImmediateCause.Size = New System.Drawing.Size(950, 148)
        Me.lblImmediateCause.Text = "lblImmediateCause"
        Me.lblImmediateCause.TextSize = New System.Drawing.Size(0, 0)
        Me.lblImmediateCause.TextToControlDistance = 0
        Me.lblImmediateCause.TextVisible = False
        '
        'LayoutControlItem12
        '
        Me.LayoutControlItem12.Control = Me.lblImmediate
        Me.LayoutControlItem12.CustomizationFormText = "LayoutControlItem12"
        Me.LayoutControlItem12.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem12.Name = "LayoutControlItem12"
        Me.LayoutControlItem12.Size = New System.Drawing.Size(282, 26)
        Me.LayoutControlItem12.Text = "LayoutControlItem12"
        Me.LayoutControlItem12.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem12.TextToControlDistance = 0
        Me.LayoutControlItem12.TextVisible = False
        '
        'LayoutControlItem17
        '
        Me.LayoutControlItem17.Control = Me.btnEditImmediate
        Me.LayoutControlItem17.CustomizationFormText = "LayoutControlItem17"
        Me.LayoutControlItem17.Location = New System.Drawing.Point(854, 0)
        Me.LayoutControlItem17.Name = "LayoutControlItem17"
        Me.LayoutControlItem17.Size = New System.Drawing.Size(96, 26)
        Me.LayoutControlItem17.Text = "LayoutControlItem17"
        Me.LayoutControlItem17.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem17.TextToControlDistance = 0
        Me.LayoutControlItem17.TextVisible = False
        '
        'EmptySpaceItem8
        '
        Me.EmptySpaceItem8.AllowHotTrack = False
        Me.EmptySpaceItem8.CustomizationFormText = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Location = New System.Drawing.Point(282, 0)
        Me.EmptySpaceItem8.Name = "EmptySpaceItem8"
        Me.EmptySpaceItem8.Size = New System.Drawing.Size(572, 26)
        Me.EmptySpaceItem8.Text = "EmptySpaceItem8"
        Me.EmptySpaceItem8.TextSize = New System.Drawing.Size(0, 0)
        '
        'groupBasicCauses
        '
        Me.groupBasicCauses.CustomizationFormText = "Basic Causes"
        Me.groupBasicCauses.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblBCauses, Me.LayoutControlItem13, Me.LayoutControlItem18, Me.EmptySpaceItem9})
        Me.groupBasicCauses.Location = New System.Drawing.Point(0, 217)
        Me.groupBasicCauses.Name = "groupBasicCauses"
        Me.groupBasicCauses.Size = New System.Drawing.Size(974, 226)
        Me.groupBasicCauses.Text = "Basic Causes"
        '
        'lblBCauses
        '
        Me.lblBCauses.Control = Me.txtBasicCauses
        Me.lblBCauses.CustomizationFormText = "lblBCauses"
        Me.lblBCauses.Location = New System.Drawing.Point(0, 26)
        Me.lblBCauses.Name = "lblBCauses"
        Me.lblBCauses.Size = New System.Drawing.Size(950, 157)
        Me.lblBCauses.Text = "lblBCauses"
        Me.lblBCauses.TextSize = New System.Drawing.Size(0, 0)
        Me.lblBCauses.TextToControlDistance = 0
        Me.lblBCauses.TextVisible = False
        '
        'LayoutControlItem13
        '
        Me.LayoutControlItem13.Control = Me.lblBasic
        Me.LayoutControlItem13.CustomizationFormText = "LayoutControlItem13"
        Me.LayoutControlItem13.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem13.Name = "LayoutControlItem13"
        Me.LayoutControlItem13.Size = New System.Drawing.Size(339, 26)
        Me.LayoutControlItem13.Text = "LayoutControlItem13"
        Me.LayoutControlItem13.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem13.TextToControlDistance = 0
        Me.LayoutControlItem13.TextVisible = False
        '
        'LayoutControlItem18
        '
        Me.LayoutControlItem18.Control = Me.btnEditBasicCause
        Me.LayoutControlItem18.CustomizationFormText = "LayoutControlItem18"
        Me.LayoutControlItem18.Location = New System.Drawing.Point(850, 0)
        Me.LayoutControlItem18.Name = "LayoutControlItem18"
        Me.LayoutControlItem18.Size = New System.Drawing.Size(100, 26)
        Me.LayoutControlItem18.Text = "LayoutControlItem18"
        Me.LayoutControlItem18.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem18.TextToControlDistance = 0
        Me.LayoutControlItem18.TextVisible = False
        '
        'EmptySpaceItem9
        '
        Me.EmptySpaceItem9.AllowHotTrack = False
        Me.EmptySpaceItem9.CustomizationFormText = "EmptySpaceItem9"
        Me.EmptySpaceItem9.Location = New System.Drawing.Point(339, 0)
        Me.EmptySpaceItem9.Name = "EmptySpaceItem9"
        Me.EmptySpaceItem9.Size = New System.Drawing.Size(511, 26)
        Me.EmptySpaceItem9.Text = "EmptySpaceItem9"
        Me.EmptySpaceItem9.TextSize = New System.Drawing.Size(0, 0)
        '
        'tabAction
        '
        Me.tabAction.Controls.Add(Me.LayoutControl4)
        Me.tabAction.Name = "tabAction"
        Me.tabAction.Size = New System.Drawing.Size(994, 463)
        Me.tabAction.Text = "Action - Review"
        '
        'LayoutControl4
        '
        Me.LayoutControl4.Controls.Add(Me.btnEditReview)
        Me.LayoutControl4.Controls.Add(Me.btnEditCorrective)
        Me.LayoutControl4.Controls.Add(Me.Label1)
        Me.LayoutControl4.Controls.Add(Me.txtHealthReview)
        Me.LayoutControl4.Controls.Add(Me.lblCorrective)
        Me.LayoutControl4.Controls.Add(Me.txtCorrective)
        Me.LayoutControl4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LayoutControl4.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControl4.Name = "LayoutControl4"
        Me.LayoutControl4.Root = Me.LayoutControlGroup5
        Me.LayoutControl4.Size = New System.Drawing.Size(994, 463)
        Me.LayoutControl4.TabIndex = 0
        Me.LayoutControl4.Text = "LayoutControl4"
        '
        'btnEditReview
        '
        Me.btnEditReview.Location = New System.Drawing.Point(868, 257)
        Me.btnEditReview.Name = "btnEditReview"
        Me.btnEditReview.Size = New System.Drawing.Size(102, 22)
        Me.btnEditReview.StyleController = Me.LayoutControl4
        Me.btnEditReview.TabIndex = 9
        Me.btnEditReview.Text = "Edit"
        '
        'btnEditCorrective
        '
        Me.btnEditCorrective.Location = New System.Drawing.Point(870, 43)
        Me.btnEditCorrective.Name = "btnEditCorrective"
        Me.btnEditCorrective.Size = New System.Drawing.Size(100, 22)
        Me.btnEditCorrective.StyleController = Me.LayoutControl4
        Me.btnEditCorrective.TabIndex = 8
        Me.btnEditCorrective.Text = "Edit"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(24, 257)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(471, 22)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "Health and Safety review of incident."
        '
        'txtHealthReview
        '
        Me.txtHealthReview.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "SafetyReview", True))
        Me.txtHealthReview.Location = New System.Drawing.Point(24, 283)
        Me.txtHealthReview.MenuManager = Me.RibbonControl1
        Me.txtHealthReview.Name = "txtHealthReview"
        Me.txtHealthReview.Size = New System.Drawing.Size(946, 156)
        Me.txtHealthReview.StyleController = Me.LayoutControl4
        Me.txtHealthReview.TabIndex = 6
        Me.txtHealthReview.UseOptimizedRendering = True
        '
        'lblCorrective
        '
        Me.lblCorrective.Location = New System.Drawing.Point(24, 43)
        Me.lblCorrective.Name = "lblCorrective"
        Me.lblCorrective.Size = New System.Drawing.Size(269, 13)
        Me.lblCorrective.StyleController = Me.LayoutControl4
        Me.lblCorrective.TabIndex = 5
        Me.lblCorrective.Text = "Steps to take to prevent incident from happening again."
        '
        'txtCorrective
        '
        Me.txtCorrective.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "CorrectiveAction", True))
        Me.txtCorrective.Location = New System.Drawing.Point(24, 69)
        Me.txtCorrective.MenuManager = Me.RibbonControl1
        Me.txtCorrective.Name = "txtCorrective"
        Me.txtCorrective.Size = New System.Drawing.Size(946, 141)
        Me.txtCorrective.StyleController = Me.LayoutControl4
        Me.txtCorrective.TabIndex = 4
        Me.txtCorrective.UseOptimizedRendering = True
        '
        'LayoutControlGroup5
        '
        Me.LayoutControlGroup5.CustomizationFormText = "LayoutControlGroup5"
        Me.LayoutControlGroup5.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup5.GroupBordersVisible = False
        Me.LayoutControlGroup5.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.groupCorrectiveAction, Me.groupReview})
        Me.LayoutControlGroup5.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup5.Name = "LayoutControlGroup5"
        Me.LayoutControlGroup5.Size = New System.Drawing.Size(994, 463)
        Me.LayoutControlGroup5.Text = "LayoutControlGroup5"
        Me.LayoutControlGroup5.TextVisible = False
        '
        'groupCorrectiveAction
        '
        Me.groupCorrectiveAction.CustomizationFormText = "Corrective Action"
        Me.groupCorrectiveAction.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItem14, Me.LayoutControlItem15, Me.LayoutControlItem20, Me.EmptySpaceItem10})
        Me.groupCorrectiveAction.Location = New System.Drawing.Point(0, 0)
        Me.groupCorrectiveAction.Name = "groupCorrectiveAction"
        Me.groupCorrectiveAction.Size = New System.Drawing.Size(974, 214)
        Me.groupCorrectiveAction.Text = "Corrective Action"
        '
        'LayoutControlItem14
        '
        Me.LayoutControlItem14.Control = Me.txtCorrective
        Me.LayoutControlItem14.CustomizationFormText = "lblCAction"
        Me.LayoutControlItem14.Location = New System.Drawing.Point(0, 26)
        Me.LayoutControlItem14.Name = "LayoutControlItem14"
        Me.LayoutControlItem14.Size = New System.Drawing.Size(950, 145)
        Me.LayoutControlItem14.Text = "lblCAction"
        Me.LayoutControlItem14.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem14.TextToControlDistance = 0
        Me.LayoutControlItem14.TextVisible = False
        '
        'LayoutControlItem15
        '
        Me.LayoutControlItem15.Control = Me.lblCorrective
        Me.LayoutControlItem15.CustomizationFormText = "LayoutControlItem15"
        Me.LayoutControlItem15.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem15.Name = "LayoutControlItem15"
        Me.LayoutControlItem15.Size = New System.Drawing.Size(273, 26)
        Me.LayoutControlItem15.Text = "LayoutControlItem15"
        Me.LayoutControlItem15.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem15.TextToControlDistance = 0
        Me.LayoutControlItem15.TextVisible = False
        '
        'LayoutControlItem20
        '
        Me.LayoutControlItem20.Control = Me.btnEditCorrective
        Me.LayoutControlItem20.CustomizationFormText = "LayoutControlItem20"
        Me.LayoutControlItem20.Location = New System.Drawing.Point(846, 0)
        Me.LayoutControlItem20.Name = "LayoutControlItem20"
        Me.LayoutControlItem20.Size = New System.Drawing.Size(104, 26)
        Me.LayoutControlItem20.Text = "LayoutControlItem20"
        Me.LayoutControlItem20.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem20.TextToControlDistance = 0
        Me.LayoutControlItem20.TextVisible = False
        '
        'EmptySpaceItem10
        '
        Me.EmptySpaceItem10.AllowHotTrack = False
        Me.EmptySpaceItem10.CustomizationFormText = "EmptySpaceItem10"
        Me.EmptySpaceItem10.Location = New System.Drawing.Point(273, 0)
        Me.EmptySpaceItem10.Name = "EmptySpaceItem10"
        Me.EmptySpaceItem10.Size = New System.Drawing.Size(573, 26)
        Me.EmptySpaceItem10.Text = "EmptySpaceItem10"
        Me.EmptySpaceItem10.TextSize = New System.Drawing.Size(0, 0)
        '
        'groupReview
        '
        Me.groupReview.CustomizationFormText = "Health and Safety Review"
        Me.groupReview.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.lblHSReview, Me.LayoutControlItem19, Me.LayoutControlItem21, Me.EmptySpaceItem11})
        Me.groupReview.Location = New System.Drawing.Point(0, 214)
        Me.groupReview.Name = "groupReview"
        Me.groupReview.Size = New System.Drawing.Size(974, 229)
        Me.groupReview.Text = "Health and Safety Review"
        '
        'lblHSReview
        '
        Me.lblHSReview.Control = Me.txtHealthReview
        Me.lblHSReview.CustomizationFormText = "lblHSReview"
        Me.lblHSReview.Location = New System.Drawing.Point(0, 26)
        Me.lblHSReview.Name = "lblHSReview"
        Me.lblHSReview.Size = New System.Drawing.Size(950, 160)
        Me.lblHSReview.Text = "lblHSReview"
        Me.lblHSReview.TextSize = New System.Drawing.Size(0, 0)
        Me.lblHSReview.TextToControlDistance = 0
        Me.lblHSReview.TextVisible = False
        '
        'LayoutControlItem19
        '
        Me.LayoutControlItem19.Control = Me.Label1
        Me.LayoutControlItem19.CustomizationFormText = "LayoutControlItem19"
        Me.LayoutControlItem19.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItem19.Name = "LayoutControlItem19"
        Me.LayoutControlItem19.Size = New System.Drawing.Size(475, 26)
        Me.LayoutControlItem19.Text = "LayoutControlItem19"
        Me.LayoutControlItem19.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem19.TextToControlDistance = 0
        Me.LayoutControlItem19.TextVisible = False
        '
        'LayoutControlItem21
        '
        Me.LayoutControlItem21.Control = Me.btnEditReview
        Me.LayoutControlItem21.CustomizationFormText = "LayoutControlItem21"
        Me.LayoutControlItem21.Location = New System.Drawing.Point(844, 0)
        Me.LayoutControlItem21.Name = "LayoutControlItem21"
        Me.LayoutControlItem21.Size = New System.Drawing.Size(106, 26)
        Me.LayoutControlItem21.Text = "LayoutControlItem21"
        Me.LayoutControlItem21.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItem21.TextToControlDistance = 0
        Me.LayoutControlItem21.TextVisible = False
        '
        'EmptySpaceItem11
        '
        Me.EmptySpaceItem11.AllowHotTrack = False
        Me.EmptySpaceItem11.CustomizationFormText = "EmptySpaceItem11"
        Me.EmptySpaceItem11.Location = New System.Drawing.Point(475, 0)
        Me.EmptySpaceItem11.Name = "EmptySpaceItem11"
        Me.EmptySpaceItem11.Size = New System.Drawing.Size(369, 26)
        Me.EmptySpaceItem11.Text = "EmptySpaceItem11"
        Me.EmptySpaceItem11.TextSize = New System.Drawing.Size(0, 0)
        '
        'tabInvestigation
        '
        Me.tabInvestigation.Controls.Add(Me.PanelControl1)
        Me.tabInvestigation.Name = "tabInvestigation"
        Me.tabInvestigation.Size = New System.Drawing.Size(994, 463)
        Me.tabInvestigation.Text = "Investigation"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.dateManager)
        Me.PanelControl1.Controls.Add(Me.btnManager)
        Me.PanelControl1.Controls.Add(Me.txtManager)
        Me.PanelControl1.Controls.Add(Me.lblManager)
        Me.PanelControl1.Controls.Add(Me.dateCoordinator)
        Me.PanelControl1.Controls.Add(Me.btnCoordinator)
        Me.PanelControl1.Controls.Add(Me.txtCoordinator)
        Me.PanelControl1.Controls.Add(Me.lblCoordinator)
        Me.PanelControl1.Controls.Add(Me.LabelControl10)
        Me.PanelControl1.Controls.Add(Me.DateEdit3)
        Me.PanelControl1.Controls.Add(Me.btnEmployee)
        Me.PanelControl1.Controls.Add(Me.txtEmployee)
        Me.PanelControl1.Controls.Add(Me.lblEmployee)
        Me.PanelControl1.Controls.Add(Me.dateLeader)
        Me.PanelControl1.Controls.Add(Me.btnTeamLeader)
        Me.PanelControl1.Controls.Add(Me.txtTeamLeader)
        Me.PanelControl1.Controls.Add(Me.lblLeader)
        Me.PanelControl1.Controls.Add(Me.dateInvestigated)
        Me.PanelControl1.Controls.Add(Me.btnInvestigated)
        Me.PanelControl1.Controls.Add(Me.txtInvestigated)
        Me.PanelControl1.Controls.Add(Me.lblInvestgatedBy)
        Me.PanelControl1.Location = New System.Drawing.Point(168, 54)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(610, 315)
        Me.PanelControl1.TabIndex = 0
        '
        'dateManager
        '
        Me.dateManager.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsIncidents, "ManagerDate", True))
        Me.dateManager.EditValue = Nothing
        Me.dateManager.Location = New System.Drawing.Point(465, 263)
        Me.dateManager.MenuManager = Me.RibbonControl1
        Me.dateManager.Name = "dateManager"
        Me.dateManager.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateManager.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateManager.Size = New System.Drawing.Size(100, 20)
        Me.dateManager.TabIndex = 20
        '
        'btnManager
        '
        Me.btnManager.Location = New System.Drawing.Point(372, 260)
        Me.btnManager.Name = "btnManager"
        Me.btnManager.Size = New System.Drawing.Size(59, 23)
        Me.btnManager.TabIndex = 19
        Me.btnManager.Text = "Select"
        '
        'txtManager
        '
        Me.txtManager.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "PlantManager", True))
        Me.txtManager.Location = New System.Drawing.Point(193, 260)
        Me.txtManager.MenuManager = Me.RibbonControl1
        Me.txtManager.Name = "txtManager"
        Me.txtManager.Size = New System.Drawing.Size(172, 20)
        Me.txtManager.TabIndex = 18
        '
        'lblManager
        '
        Me.lblManager.Location = New System.Drawing.Point(48, 263)
        Me.lblManager.Name = "lblManager"
        Me.lblManager.Size = New System.Drawing.Size(46, 13)
        Me.lblManager.TabIndex = 17
        Me.lblManager.Text = "Manager:"
        '
        'dateCoordinator
        '
        Me.dateCoordinator.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsIncidents, "CoordDate", True))
        Me.dateCoordinator.EditValue = Nothing
        Me.dateCoordinator.Location = New System.Drawing.Point(465, 216)
        Me.dateCoordinator.MenuManager = Me.RibbonControl1
        Me.dateCoordinator.Name = "dateCoordinator"
        Me.dateCoordinator.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateCoordinator.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateCoordinator.Size = New System.Drawing.Size(100, 20)
        Me.dateCoordinator.TabIndex = 16
        '
        'btnCoordinator
        '
        Me.btnCoordinator.Location = New System.Drawing.Point(372, 213)
        Me.btnCoordinator.Name = "btnCoordinator"
        Me.btnCoordinator.Size = New System.Drawing.Size(59, 23)
        Me.btnCoordinator.TabIndex = 15
        Me.btnCoordinator.Text = "Select"
        '
        'txtCoordinator
        '
        Me.txtCoordinator.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "Coordinator", True))
        Me.txtCoordinator.Location = New System.Drawing.Point(193, 213)
        Me.txtCoordinator.MenuManager = Me.RibbonControl1
        Me.txtCoordinator.Name = "txtCoordinator"
        Me.txtCoordinator.Size = New System.Drawing.Size(172, 20)
        Me.txtCoordinator.TabIndex = 14
        '
        'lblCoordinator
        '
        Me.lblCoordinator.Location = New System.Drawing.Point(48, 216)
        Me.lblCoordinator.Name = "lblCoordinator"
        Me.lblCoordinator.Size = New System.Drawing.Size(96, 13)
        Me.lblCoordinator.TabIndex = 13
        Me.lblCoordinator.Text = "Safety Coordinator:"
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(48, 171)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(67, 13)
        Me.LabelControl10.TabIndex = 12
        Me.LabelControl10.Text = "REVIEWED BY"
        '
        'DateEdit3
        '
        Me.DateEdit3.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsIncidents, "EmployDate", True))
        Me.DateEdit3.EditValue = Nothing
        Me.DateEdit3.Location = New System.Drawing.Point(465, 131)
        Me.DateEdit3.MenuManager = Me.RibbonControl1
        Me.DateEdit3.Name = "DateEdit3"
        Me.DateEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.DateEdit3.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit3.Size = New System.Drawing.Size(100, 20)
        Me.DateEdit3.TabIndex = 11
        '
        'btnEmployee
        '
        Me.btnEmployee.Location = New System.Drawing.Point(372, 128)
        Me.btnEmployee.Name = "btnEmployee"
        Me.btnEmployee.Size = New System.Drawing.Size(59, 23)
        Me.btnEmployee.TabIndex = 10
        Me.btnEmployee.Text = "Select"
        '
        'txtEmployee
        '
        Me.txtEmployee.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "Employee", True))
        Me.txtEmployee.Location = New System.Drawing.Point(193, 128)
        Me.txtEmployee.MenuManager = Me.RibbonControl1
        Me.txtEmployee.Name = "txtEmployee"
        Me.txtEmployee.Size = New System.Drawing.Size(172, 20)
        Me.txtEmployee.TabIndex = 9
        '
        'lblEmployee
        '
        Me.lblEmployee.Location = New System.Drawing.Point(48, 130)
        Me.lblEmployee.Name = "lblEmployee"
        Me.lblEmployee.Size = New System.Drawing.Size(50, 13)
        Me.lblEmployee.TabIndex = 8
        Me.lblEmployee.Text = "Employee:"
        '
        'dateLeader
        '
        Me.dateLeader.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsIncidents, "SuperDate", True))
        Me.dateLeader.EditValue = Nothing
        Me.dateLeader.Location = New System.Drawing.Point(465, 85)
        Me.dateLeader.MenuManager = Me.RibbonControl1
        Me.dateLeader.Name = "dateLeader"
        Me.dateLeader.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateLeader.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateLeader.Size = New System.Drawing.Size(100, 20)
        Me.dateLeader.TabIndex = 7
        '
        'btnTeamLeader
        '
        Me.btnTeamLeader.Location = New System.Drawing.Point(372, 82)
        Me.btnTeamLeader.Name = "btnTeamLeader"
        Me.btnTeamLeader.Size = New System.Drawing.Size(59, 23)
        Me.btnTeamLeader.TabIndex = 6
        Me.btnTeamLeader.Text = "Select"
        '
        'txtTeamLeader
        '
        Me.txtTeamLeader.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "Supervisor", True))
        Me.txtTeamLeader.Location = New System.Drawing.Point(193, 82)
        Me.txtTeamLeader.MenuManager = Me.RibbonControl1
        Me.txtTeamLeader.Name = "txtTeamLeader"
        Me.txtTeamLeader.Size = New System.Drawing.Size(172, 20)
        Me.txtTeamLeader.TabIndex = 5
        '
        'lblLeader
        '
        Me.lblLeader.Location = New System.Drawing.Point(48, 85)
        Me.lblLeader.Name = "lblLeader"
        Me.lblLeader.Size = New System.Drawing.Size(127, 13)
        Me.lblLeader.TabIndex = 4
        Me.lblLeader.Text = "Supervisor - Team Leader:"
        '
        'dateInvestigated
        '
        Me.dateInvestigated.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsIncidents, "InvestDate", True))
        Me.dateInvestigated.EditValue = Nothing
        Me.dateInvestigated.Location = New System.Drawing.Point(465, 39)
        Me.dateInvestigated.MenuManager = Me.RibbonControl1
        Me.dateInvestigated.Name = "dateInvestigated"
    End Sub

End Class
