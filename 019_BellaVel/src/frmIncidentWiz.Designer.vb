<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIncidentWiz
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIncidentWiz))
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrevious = New DevExpress.XtraEditors.SimpleButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.HugeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.TabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.tabEmployee = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.btnSelectEmployee = New DevExpress.XtraEditors.SimpleButton()
        Me.txtAge = New DevExpress.XtraEditors.TextEdit()
        Me.bsIncidents = New System.Windows.Forms.BindingSource(Me.components)
        Me.ObmeRelDataSet = New BellaVel.ObmeRelDataSet()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtJobTitle = New DevExpress.XtraEditors.TextEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtShift = New DevExpress.XtraEditors.TextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboSex = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtEmployeeReference = New DevExpress.XtraEditors.TextEdit()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtEmployeeName = New DevExpress.XtraEditors.TextEdit()
        Me.lblName = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.tabSpecifics = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.btnWitness = New DevExpress.XtraEditors.SimpleButton()
        Me.txtIncTime = New DevExpress.XtraEditors.TextEdit()
        Me.txtWitness = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.txtLocation = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.btnBodyParts = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.cboWorkStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.cboTreatment = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.dateReported = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.dateIncident = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.cboIncidentType = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.cboBodyParts = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.tabAsset = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAssetDamage = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.txtAsset = New DevExpress.XtraEditors.TextEdit()
        Me.btnSelectAsset = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.txtEstCosts = New DevExpress.XtraEditors.CalcEdit()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.XtraTabPage4tabDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.groupDescription = New DevExpress.XtraEditors.GroupControl()
        Me.btnEditDescription = New DevExpress.XtraEditors.SimpleButton()
        Me.txtDescription = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl13 = New DevExpress.XtraEditors.LabelControl()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.tabJob = New DevExpress.XtraTab.XtraTabPage()
        Me.groupRisk = New DevExpress.XtraEditors.GroupControl()
        Me.cboRecurrance = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.cboSerenity = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl18 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl17 = New DevExpress.XtraEditors.LabelControl()
        Me.groupJobSpecifics = New DevExpress.XtraEditors.GroupControl()
        Me.txtInstructionGiven = New DevExpress.XtraEditors.TextEdit()
        Me.txtSelectManager = New DevExpress.XtraEditors.SimpleButton()
        Me.txtManager = New DevExpress.XtraEditors.TextEdit()
        Me.LabelControl16 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl15 = New DevExpress.XtraEditors.LabelControl()
        Me.cboProcedures = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.LabelControl14 = New DevExpress.XtraEditors.LabelControl()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tabTreatment = New DevExpress.XtraTab.XtraTabPage()
        Me.groupRootCause = New DevExpress.XtraEditors.GroupControl()
        Me.btnRootCause = New DevExpress.XtraEditors.SimpleButton()
        Me.cboRootCause = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.groupTreatment = New DevExpress.XtraEditors.GroupControl()
        Me.btbEditTreatment = New DevExpress.XtraEditors.SimpleButton()
        Me.txtTreatment = New DevExpress.XtraEditors.MemoEdit()
        Me.LabelControl19 = New DevExpress.XtraEditors.LabelControl()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.tabCauses = New DevExpress.XtraTab.XtraTabPage()
        Me.groupBasicCause = New DevExpress.XtraEditors.GroupControl()
        Me.LabelControl21 = New DevExpress.XtraEditors.LabelControl()
        Me.btnEditBasicCause = New DevExpress.XtraEditors.SimpleButton()
        Me.txtBasicCause = New DevExpress.XtraEditors.MemoEdit()
        Me.groupImmediate = New DevExpress.XtraEditors.GroupControl()
        Me.btnEditImmediate = New DevExpress.XtraEditors.SimpleButton()
        Me.LabelControl20 = New DevExpress.XtraEditors.LabelControl()
        Me.txtImmediateCause = New DevExpress.XtraEditors.MemoEdit()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.taIncidents = New BellaVel.ObmeRelDataSetTableAdapters.IncidentsTableAdapter()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.tabEmployee.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.txtAge.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsIncidents, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtJobTitle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtShift.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSex.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmployeeReference.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmployeeName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSpecifics.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.txtIncTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWitness.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLocation.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboWorkStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboTreatment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateReported.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateReported.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateIncident.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateIncident.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboIncidentType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboBodyParts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabAsset.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.txtAssetDamage.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAsset.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEstCosts.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage4tabDetails.SuspendLayout()
        CType(Me.groupDescription, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupDescription.SuspendLayout()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabJob.SuspendLayout()
        CType(Me.groupRisk, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupRisk.SuspendLayout()
        CType(Me.cboRecurrance.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboSerenity.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupJobSpecifics, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupJobSpecifics.SuspendLayout()
        CType(Me.txtInstructionGiven.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtManager.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboProcedures.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabTreatment.SuspendLayout()
        CType(Me.groupRootCause, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupRootCause.SuspendLayout()
        CType(Me.cboRootCause.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupTreatment, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupTreatment.SuspendLayout()
        CType(Me.txtTreatment.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCauses.SuspendLayout()
        CType(Me.groupBasicCause, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupBasicCause.SuspendLayout()
        CType(Me.txtBasicCause.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupImmediate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupImmediate.SuspendLayout()
        CType(Me.txtImmediateCause.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 2
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(571, 364)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(97, 37)
        ToolTipTitleItem1.Text = "Cancel"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Closes this Wizard without saving any changes"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnCancel.SuperTip = SuperToolTip1
        Me.btnCancel.TabIndex = 21
        Me.btnCancel.Text = "Cancel"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "nav_left_green32h.png")
        Me.LargeImages.Images.SetKeyName(1, "nav_right_green32h.png")
        Me.LargeImages.Images.SetKeyName(2, "CloseHeaderAndFooter_32x32h.png")
        Me.LargeImages.Images.SetKeyName(3, "disk_blue32h.png")
        Me.LargeImages.Images.SetKeyName(4, "wizard_32h.png")
        '
        'btnAccept
        '
        Me.btnAccept.Appearance.Options.UseTextOptions = True
        Me.btnAccept.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnAccept.ImageIndex = 3
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(237, 364)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(97, 37)
        ToolTipTitleItem2.Text = "Save and Close"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Save changes to the database and closes this Wizard."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnAccept.SuperTip = SuperToolTip2
        Me.btnAccept.TabIndex = 20
        Me.btnAccept.Text = "Save and Close"
        '
        'btnNext
        '
        Me.btnNext.ImageIndex = 1
        Me.btnNext.ImageList = Me.LargeImages
        Me.btnNext.Location = New System.Drawing.Point(121, 364)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(97, 37)
        ToolTipTitleItem3.Text = "Move Next"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Selects the next tab."
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnNext.SuperTip = SuperToolTip3
        Me.btnNext.TabIndex = 19
        Me.btnNext.Text = "Next"
        '
        'btnPrevious
        '
        Me.btnPrevious.Enabled = False
        Me.btnPrevious.ImageIndex = 0
        Me.btnPrevious.ImageList = Me.LargeImages
        Me.btnPrevious.Location = New System.Drawing.Point(18, 364)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(97, 37)
        ToolTipTitleItem4.Text = "Move Previous"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Selects the previous tab."
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnPrevious.SuperTip = SuperToolTip4
        Me.btnPrevious.TabIndex = 18
        Me.btnPrevious.Text = "Previous"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.ImageIndex = 4
        Me.Label14.ImageList = Me.LargeImages
        Me.Label14.Location = New System.Drawing.Point(13, 13)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(240, 29)
        Me.Label14.TabIndex = 17
        Me.Label14.Text = "     Incident Wizard"
        '
        'HugeImages
        '
        Me.HugeImages.ImageStream = CType(resources.GetObject("HugeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.HugeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.HugeImages.Images.SetKeyName(0, "Imciden_Treatment_128.png")
        Me.HugeImages.Images.SetKeyName(1, "Incident_BasicCauses_128.png")
        Me.HugeImages.Images.SetKeyName(2, "Incident_Cause_128.png")
        Me.HugeImages.Images.SetKeyName(3, "Incident_Corrective_128.png")
        Me.HugeImages.Images.SetKeyName(4, "Incident_Description_128.png")
        Me.HugeImages.Images.SetKeyName(5, "Incident_Details_128.png")
        Me.HugeImages.Images.SetKeyName(6, "Incident_Duties_128.png")
        Me.HugeImages.Images.SetKeyName(7, "Incident_Employee_128.png")
        Me.HugeImages.Images.SetKeyName(8, "Incident_Review_128.png")
        Me.HugeImages.Images.SetKeyName(9, "Incident_Asset_128.png")
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(18, 55)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedTabPage = Me.tabEmployee
        Me.TabControl.Size = New System.Drawing.Size(674, 303)
        Me.TabControl.TabIndex = 22
        Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabEmployee, Me.tabSpecifics, Me.tabAsset, Me.XtraTabPage4tabDetails, Me.tabJob, Me.tabTreatment, Me.tabCauses})
        '
        'tabEmployee
        '
        Me.tabEmployee.Controls.Add(Me.PanelControl1)
        Me.tabEmployee.Controls.Add(Me.Label1)
        Me.tabEmployee.Name = "tabEmployee"
        Me.tabEmployee.Size = New System.Drawing.Size(668, 275)
        Me.tabEmployee.Text = "Employee"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.btnSelectEmployee)
        Me.PanelControl1.Controls.Add(Me.txtAge)
        Me.PanelControl1.Controls.Add(Me.Label6)
        Me.PanelControl1.Controls.Add(Me.txtJobTitle)
        Me.PanelControl1.Controls.Add(Me.Label5)
        Me.PanelControl1.Controls.Add(Me.txtShift)
        Me.PanelControl1.Controls.Add(Me.Label4)
        Me.PanelControl1.Controls.Add(Me.cboSex)
        Me.PanelControl1.Controls.Add(Me.Label3)
        Me.PanelControl1.Controls.Add(Me.txtEmployeeReference)
        Me.PanelControl1.Controls.Add(Me.Label2)
        Me.PanelControl1.Controls.Add(Me.txtEmployeeName)
        Me.PanelControl1.Controls.Add(Me.lblName)
        Me.PanelControl1.Location = New System.Drawing.Point(191, 20)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(439, 235)
        Me.PanelControl1.TabIndex = 4
        '
        'btnSelectEmployee
        '
        Me.btnSelectEmployee.Location = New System.Drawing.Point(295, 173)
        Me.btnSelectEmployee.Name = "btnSelectEmployee"
        Me.btnSelectEmployee.Size = New System.Drawing.Size(119, 23)
        Me.btnSelectEmployee.TabIndex = 12
        Me.btnSelectEmployee.Text = "Select Employee"
        '
        'txtAge
        '
        Me.txtAge.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "Age", True))
        Me.txtAge.Location = New System.Drawing.Point(157, 176)
        Me.txtAge.Name = "txtAge"
        Me.txtAge.Size = New System.Drawing.Size(100, 20)
        Me.txtAge.TabIndex = 11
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
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(31, 179)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(30, 13)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Age:"
        '
        'txtJobTitle
        '
        Me.txtJobTitle.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "JobTitle", True))
        Me.txtJobTitle.Location = New System.Drawing.Point(157, 80)
        Me.txtJobTitle.Name = "txtJobTitle"
        Me.txtJobTitle.Size = New System.Drawing.Size(159, 20)
        Me.txtJobTitle.TabIndex = 9
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(27, 83)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(98, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Position - Job Title:"
        '
        'txtShift
        '
        Me.txtShift.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "Shift", True))
        Me.txtShift.Location = New System.Drawing.Point(157, 144)
        Me.txtShift.Name = "txtShift"
        Me.txtShift.Size = New System.Drawing.Size(100, 20)
        Me.txtShift.TabIndex = 7
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(31, 147)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(33, 13)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "Shift:"
        '
        'cboSex
        '
        Me.cboSex.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "Sex", True))
        Me.cboSex.EditValue = "Male"
        Me.cboSex.Location = New System.Drawing.Point(157, 113)
        Me.cboSex.Name = "cboSex"
        Me.cboSex.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSex.Properties.Items.AddRange(New Object() {"Male", "Female"})
        Me.cboSex.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboSex.Size = New System.Drawing.Size(100, 20)
        Me.cboSex.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(31, 116)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 13)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Sex:"
        '
        'txtEmployeeReference
        '
        Me.txtEmployeeReference.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "EmployRef", True))
        Me.txtEmployeeReference.Location = New System.Drawing.Point(157, 47)
        Me.txtEmployeeReference.Name = "txtEmployeeReference"
        Me.txtEmployeeReference.Size = New System.Drawing.Size(159, 20)
        Me.txtEmployeeReference.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(27, 50)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Reference:"
        '
        'txtEmployeeName
        '
        Me.txtEmployeeName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "EmployName", True))
        Me.txtEmployeeName.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsIncidents, "EmployID", True))
        Me.txtEmployeeName.Location = New System.Drawing.Point(157, 14)
        Me.txtEmployeeName.Name = "txtEmployeeName"
        Me.txtEmployeeName.Size = New System.Drawing.Size(159, 20)
        Me.txtEmployeeName.TabIndex = 1
        '
        'lblName
        '
        Me.lblName.AutoSize = True
        Me.lblName.Location = New System.Drawing.Point(27, 17)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(87, 13)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Employee Name:"
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label1.ImageIndex = 7
        Me.Label1.ImageList = Me.HugeImages
        Me.Label1.Location = New System.Drawing.Point(15, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(147, 179)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Employee Information"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'tabSpecifics
        '
        Me.tabSpecifics.Controls.Add(Me.PanelControl2)
        Me.tabSpecifics.Controls.Add(Me.Label7)
        Me.tabSpecifics.Name = "tabSpecifics"
        Me.tabSpecifics.Size = New System.Drawing.Size(668, 275)
        Me.tabSpecifics.Text = "Specifics"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.btnWitness)
        Me.PanelControl2.Controls.Add(Me.txtIncTime)
        Me.PanelControl2.Controls.Add(Me.txtWitness)
        Me.PanelControl2.Controls.Add(Me.LabelControl11)
        Me.PanelControl2.Controls.Add(Me.txtLocation)
        Me.PanelControl2.Controls.Add(Me.LabelControl12)
        Me.PanelControl2.Controls.Add(Me.btnBodyParts)
        Me.PanelControl2.Controls.Add(Me.LabelControl7)
        Me.PanelControl2.Controls.Add(Me.cboWorkStatus)
        Me.PanelControl2.Controls.Add(Me.LabelControl6)
        Me.PanelControl2.Controls.Add(Me.cboTreatment)
        Me.PanelControl2.Controls.Add(Me.LabelControl5)
        Me.PanelControl2.Controls.Add(Me.dateReported)
        Me.PanelControl2.Controls.Add(Me.LabelControl4)
        Me.PanelControl2.Controls.Add(Me.LabelControl3)
        Me.PanelControl2.Controls.Add(Me.dateIncident)
        Me.PanelControl2.Controls.Add(Me.LabelControl2)
        Me.PanelControl2.Controls.Add(Me.cboIncidentType)
        Me.PanelControl2.Controls.Add(Me.LabelControl1)
        Me.PanelControl2.Controls.Add(Me.cboBodyParts)
        Me.PanelControl2.Location = New System.Drawing.Point(175, 11)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(483, 253)
        Me.PanelControl2.TabIndex = 5
        '
        'btnWitness
        '
        Me.btnWitness.Location = New System.Drawing.Point(412, 189)
        Me.btnWitness.Name = "btnWitness"
        Me.btnWitness.Size = New System.Drawing.Size(55, 20)
        Me.btnWitness.TabIndex = 27
        Me.btnWitness.Text = "Select"
        '
        'txtIncTime
        '
        Me.txtIncTime.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "IncTime", True))
        Me.txtIncTime.Location = New System.Drawing.Point(126, 55)
        Me.txtIncTime.Name = "txtIncTime"
        Me.txtIncTime.Size = New System.Drawing.Size(110, 20)
        Me.txtIncTime.TabIndex = 26
        '
        'txtWitness
        '
        Me.txtWitness.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "Witness", True))
        Me.txtWitness.Location = New System.Drawing.Point(180, 189)
        Me.txtWitness.Name = "txtWitness"
        Me.txtWitness.Size = New System.Drawing.Size(175, 20)
        Me.txtWitness.TabIndex = 25
        '
        'LabelControl11
        '
        Me.LabelControl11.Location = New System.Drawing.Point(22, 192)
        Me.LabelControl11.Name = "LabelControl11"
        Me.LabelControl11.Size = New System.Drawing.Size(81, 13)
        Me.LabelControl11.TabIndex = 24
        Me.LabelControl11.Text = "Name of Witness"
        '
        'txtLocation
        '
        Me.txtLocation.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "Location", True))
        Me.txtLocation.Location = New System.Drawing.Point(180, 156)
        Me.txtLocation.Name = "txtLocation"
        Me.txtLocation.Size = New System.Drawing.Size(175, 20)
        Me.txtLocation.TabIndex = 23
        '
        'LabelControl12
        '
        Me.LabelControl12.Location = New System.Drawing.Point(22, 159)
        Me.LabelControl12.Name = "LabelControl12"
        Me.LabelControl12.Size = New System.Drawing.Size(82, 13)
        Me.LabelControl12.TabIndex = 22
        Me.LabelControl12.Text = "Incident Location"
        '
        'btnBodyParts
        '
        Me.btnBodyParts.Location = New System.Drawing.Point(412, 120)
        Me.btnBodyParts.Name = "btnBodyParts"
        Me.btnBodyParts.Size = New System.Drawing.Size(55, 20)
        Me.btnBodyParts.TabIndex = 13
        Me.btnBodyParts.Text = "Manage"
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(22, 123)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(141, 13)
        Me.LabelControl7.TabIndex = 12
        Me.LabelControl7.Text = "Nature of Injuries-Body Parts"
        '
        'cboWorkStatus
        '
        Me.cboWorkStatus.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsIncidents, "WorkStatus", True))
        Me.cboWorkStatus.EditValue = "Returned"
        Me.cboWorkStatus.Location = New System.Drawing.Point(357, 89)
        Me.cboWorkStatus.Name = "cboWorkStatus"
        Me.cboWorkStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboWorkStatus.Properties.Items.AddRange(New Object() {"Returned", "Did Not Return"})
        Me.cboWorkStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboWorkStatus.Size = New System.Drawing.Size(110, 20)
        Me.cboWorkStatus.TabIndex = 11
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(253, 92)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(59, 13)
        Me.LabelControl6.TabIndex = 10
        Me.LabelControl6.Text = "Work Status"
        '
        'cboTreatment
        '
        Me.cboTreatment.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsIncidents, "TreatmentType", True))
        Me.cboTreatment.EditValue = "None"
        Me.cboTreatment.Location = New System.Drawing.Point(126, 89)
        Me.cboTreatment.Name = "cboTreatment"
        Me.cboTreatment.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboTreatment.Properties.Items.AddRange(New Object() {"None", "In-House", "Hosiptal-Clinic"})
        Me.cboTreatment.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboTreatment.Size = New System.Drawing.Size(110, 20)
        Me.cboTreatment.TabIndex = 9
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(22, 92)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(95, 13)
        Me.LabelControl5.TabIndex = 8
        Me.LabelControl5.Text = "Treatment Provided"
        '
        'dateReported
        '
        Me.dateReported.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsIncidents, "DateReported", True))
        Me.dateReported.EditValue = Nothing
        Me.dateReported.Location = New System.Drawing.Point(357, 52)
        Me.dateReported.Name = "dateReported"
        Me.dateReported.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateReported.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateReported.Size = New System.Drawing.Size(110, 20)
        Me.dateReported.TabIndex = 7
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(254, 55)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(71, 13)
        Me.LabelControl4.TabIndex = 6
        Me.LabelControl4.Text = "Date Reported"
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(22, 55)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl3.TabIndex = 4
        Me.LabelControl3.Text = "Time of Incident"
        '
        'dateIncident
        '
        Me.dateIncident.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsIncidents, "IncDate", True))
        Me.dateIncident.EditValue = Nothing
        Me.dateIncident.Location = New System.Drawing.Point(357, 16)
        Me.dateIncident.Name = "dateIncident"
        Me.dateIncident.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateIncident.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateIncident.Size = New System.Drawing.Size(110, 20)
        Me.dateIncident.TabIndex = 3
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(254, 19)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(78, 13)
        Me.LabelControl2.TabIndex = 2
        Me.LabelControl2.Text = "Date of Incident"
        '
        'cboIncidentType
        '
        Me.cboIncidentType.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsIncidents, "IncType", True))
        Me.cboIncidentType.EditValue = "First Aid"
        Me.cboIncidentType.Location = New System.Drawing.Point(126, 16)
        Me.cboIncidentType.Name = "cboIncidentType"
        Me.cboIncidentType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboIncidentType.Properties.Items.AddRange(New Object() {"First Aid", "Lost Time", "Near Miss", "Medical Treatment", "Restricted Work", "Property Damage", "Hazard ID ", "Other"})
        Me.cboIncidentType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboIncidentType.Size = New System.Drawing.Size(110, 20)
        Me.cboIncidentType.TabIndex = 1
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(22, 19)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(79, 13)
        Me.LabelControl1.TabIndex = 0
        Me.LabelControl1.Text = "Type of Incident"
        '
        'cboBodyParts
        '
        Me.cboBodyParts.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "Injuries", True))
        Me.cboBodyParts.Location = New System.Drawing.Point(180, 120)
        Me.cboBodyParts.Name = "cboBodyParts"
        Me.cboBodyParts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboBodyParts.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboBodyParts.Size = New System.Drawing.Size(226, 20)
        Me.cboBodyParts.TabIndex = 14
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label7.ImageIndex = 5
        Me.Label7.ImageList = Me.HugeImages
        Me.Label7.Location = New System.Drawing.Point(15, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(147, 179)
        Me.Label7.TabIndex = 4
        Me.Label7.Text = "Incident Specifics"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'tabAsset
        '
        Me.tabAsset.Controls.Add(Me.PanelControl3)
        Me.tabAsset.Controls.Add(Me.Label8)
        Me.tabAsset.Name = "tabAsset"
        Me.tabAsset.Size = New System.Drawing.Size(668, 275)
        Me.tabAsset.Text = "Asset"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.LabelControl10)
        Me.PanelControl3.Controls.Add(Me.txtAssetDamage)
        Me.PanelControl3.Controls.Add(Me.LabelControl9)
        Me.PanelControl3.Controls.Add(Me.txtAsset)
        Me.PanelControl3.Controls.Add(Me.btnSelectAsset)
        Me.PanelControl3.Controls.Add(Me.LabelControl8)
        Me.PanelControl3.Controls.Add(Me.txtEstCosts)
        Me.PanelControl3.Location = New System.Drawing.Point(193, 20)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(443, 179)
        Me.PanelControl3.TabIndex = 6
        '
        'LabelControl10
        '
        Me.LabelControl10.Location = New System.Drawing.Point(25, 124)
        Me.LabelControl10.Name = "LabelControl10"
        Me.LabelControl10.Size = New System.Drawing.Size(99, 13)
        Me.LabelControl10.TabIndex = 27
        Me.LabelControl10.Text = "Est. Cost of Damage"
        '
        'txtAssetDamage
        '
        Me.txtAssetDamage.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "NatureDamage", True))
        Me.txtAssetDamage.Location = New System.Drawing.Point(141, 77)
        Me.txtAssetDamage.Name = "txtAssetDamage"
        Me.txtAssetDamage.Size = New System.Drawing.Size(189, 20)
        Me.txtAssetDamage.TabIndex = 26
        '
        'LabelControl9
        '
        Me.LabelControl9.Location = New System.Drawing.Point(25, 80)
        Me.LabelControl9.Name = "LabelControl9"
        Me.LabelControl9.Size = New System.Drawing.Size(88, 13)
        Me.LabelControl9.TabIndex = 25
        Me.LabelControl9.Text = "Nature of Damage"
        '
        'txtAsset
        '
        Me.txtAsset.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "EquipName", True))
        Me.txtAsset.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsIncidents, "EquipID", True))
        Me.txtAsset.Location = New System.Drawing.Point(141, 36)
        Me.txtAsset.Name = "txtAsset"
        Me.txtAsset.Size = New System.Drawing.Size(226, 20)
        Me.txtAsset.TabIndex = 24
        '
        'btnSelectAsset
        '
        Me.btnSelectAsset.Location = New System.Drawing.Point(373, 36)
        Me.btnSelectAsset.Name = "btnSelectAsset"
        Me.btnSelectAsset.Size = New System.Drawing.Size(55, 20)
        Me.btnSelectAsset.TabIndex = 23
        Me.btnSelectAsset.Text = "Select"
        '
        'LabelControl8
        '
        Me.LabelControl8.Location = New System.Drawing.Point(24, 39)
        Me.LabelControl8.Name = "LabelControl8"
        Me.LabelControl8.Size = New System.Drawing.Size(98, 13)
        Me.LabelControl8.TabIndex = 22
        Me.LabelControl8.Text = "Equipment Damaged"
        '
        'txtEstCosts
        '
        Me.txtEstCosts.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "EstCosts", True))
        Me.txtEstCosts.Location = New System.Drawing.Point(141, 121)
        Me.txtEstCosts.Name = "txtEstCosts"
        Me.txtEstCosts.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.txtEstCosts.Properties.Mask.MaskType = DevExpress.XtraEditors.Mask.MaskType.None
        Me.txtEstCosts.Size = New System.Drawing.Size(100, 20)
        Me.txtEstCosts.TabIndex = 28
        '
        'Label8
        '
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label8.ImageIndex = 9
        Me.Label8.ImageList = Me.HugeImages
        Me.Label8.Location = New System.Drawing.Point(15, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(147, 179)
        Me.Label8.TabIndex = 5
        Me.Label8.Text = "Asset Information"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'XtraTabPage4tabDetails
        '
        Me.XtraTabPage4tabDetails.Controls.Add(Me.groupDescription)
        Me.XtraTabPage4tabDetails.Controls.Add(Me.Label9)
        Me.XtraTabPage4tabDetails.Name = "XtraTabPage4tabDetails"
        Me.XtraTabPage4tabDetails.Size = New System.Drawing.Size(668, 275)
        Me.XtraTabPage4tabDetails.Text = "Details"
        '
        'groupDescription
        '
        Me.groupDescription.Controls.Add(Me.btnEditDescription)
        Me.groupDescription.Controls.Add(Me.txtDescription)
        Me.groupDescription.Controls.Add(Me.LabelControl13)
        Me.groupDescription.Location = New System.Drawing.Point(168, 20)
        Me.groupDescription.Name = "groupDescription"
        Me.groupDescription.Size = New System.Drawing.Size(481, 242)
        Me.groupDescription.TabIndex = 7
        Me.groupDescription.Text = "Description of Incident"
        '
        'btnEditDescription
        '
        Me.btnEditDescription.Location = New System.Drawing.Point(419, 25)
        Me.btnEditDescription.Name = "btnEditDescription"
        Me.btnEditDescription.Size = New System.Drawing.Size(50, 15)
        Me.btnEditDescription.TabIndex = 2
        Me.btnEditDescription.Text = "Edit"
        '
        'txtDescription
        '
        Me.txtDescription.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "Description", True))
        Me.txtDescription.Location = New System.Drawing.Point(6, 46)
        Me.txtDescription.Name = "txtDescription"
        Me.txtDescription.Size = New System.Drawing.Size(463, 191)
        Me.txtDescription.TabIndex = 1
        Me.txtDescription.UseOptimizedRendering = True
        '
        'LabelControl13
        '
        Me.LabelControl13.Location = New System.Drawing.Point(6, 25)
        Me.LabelControl13.Name = "LabelControl13"
        Me.LabelControl13.Size = New System.Drawing.Size(407, 13)
        Me.LabelControl13.TabIndex = 0
        Me.LabelControl13.Text = "Describe clearly how the incident occurred that resulted in injury or property da" & _
            "mage"
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label9.ImageIndex = 1
        Me.Label9.ImageList = Me.HugeImages
        Me.Label9.Location = New System.Drawing.Point(15, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(147, 179)
        Me.Label9.TabIndex = 6
        Me.Label9.Text = "Incident Details"
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'tabJob
        '
        Me.tabJob.Controls.Add(Me.groupRisk)
        Me.tabJob.Controls.Add(Me.groupJobSpecifics)
        Me.tabJob.Controls.Add(Me.Label10)
        Me.tabJob.Name = "tabJob"
        Me.tabJob.Size = New System.Drawing.Size(668, 275)
        Me.tabJob.Text = "Job-Risk"
        '
        'groupRisk
        '
        Me.groupRisk.Controls.Add(Me.cboRecurrance)
        Me.groupRisk.Controls.Add(Me.cboSerenity)
        Me.groupRisk.Controls.Add(Me.LabelControl18)
        Me.groupRisk.Controls.Add(Me.LabelControl17)
        Me.groupRisk.Location = New System.Drawing.Point(191, 164)
        Me.groupRisk.Name = "groupRisk"
        Me.groupRisk.Size = New System.Drawing.Size(445, 100)
        Me.groupRisk.TabIndex = 9
        Me.groupRisk.Text = "Risk Evaluation"
        '
        'cboRecurrance
        '
        Me.cboRecurrance.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsIncidents, "Probability", True))
        Me.cboRecurrance.EditValue = "Frequent"
        Me.cboRecurrance.Location = New System.Drawing.Point(248, 59)
        Me.cboRecurrance.Name = "cboRecurrance"
        Me.cboRecurrance.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboRecurrance.Properties.Items.AddRange(New Object() {"Frequent", "Occasional", "Rare"})
        Me.cboRecurrance.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboRecurrance.Size = New System.Drawing.Size(113, 20)
        Me.cboRecurrance.TabIndex = 3
        '
        'cboSerenity
        '
        Me.cboSerenity.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsIncidents, "Serverity", True))
        Me.cboSerenity.EditValue = "Major"
        Me.cboSerenity.Location = New System.Drawing.Point(53, 59)
        Me.cboSerenity.Name = "cboSerenity"
        Me.cboSerenity.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboSerenity.Properties.Items.AddRange(New Object() {"Major", "Serious", "Minor"})
        Me.cboSerenity.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboSerenity.Size = New System.Drawing.Size(113, 20)
        Me.cboSerenity.TabIndex = 2
        '
        'LabelControl18
        '
        Me.LabelControl18.Location = New System.Drawing.Point(248, 38)
        Me.LabelControl18.Name = "LabelControl18"
        Me.LabelControl18.Size = New System.Drawing.Size(121, 13)
        Me.LabelControl18.TabIndex = 1
        Me.LabelControl18.Text = "Probability of Recurrence"
        '
        'LabelControl17
        '
        Me.LabelControl17.Location = New System.Drawing.Point(53, 38)
        Me.LabelControl17.Name = "LabelControl17"
        Me.LabelControl17.Size = New System.Drawing.Size(77, 13)
        Me.LabelControl17.TabIndex = 0
        Me.LabelControl17.Text = "Loss of Severity"
        '
        'groupJobSpecifics
        '
        Me.groupJobSpecifics.Controls.Add(Me.txtInstructionGiven)
        Me.groupJobSpecifics.Controls.Add(Me.txtSelectManager)
        Me.groupJobSpecifics.Controls.Add(Me.txtManager)
        Me.groupJobSpecifics.Controls.Add(Me.LabelControl16)
        Me.groupJobSpecifics.Controls.Add(Me.LabelControl15)
        Me.groupJobSpecifics.Controls.Add(Me.cboProcedures)
        Me.groupJobSpecifics.Controls.Add(Me.LabelControl14)
        Me.groupJobSpecifics.Location = New System.Drawing.Point(191, 16)
        Me.groupJobSpecifics.Name = "groupJobSpecifics"
        Me.groupJobSpecifics.Size = New System.Drawing.Size(445, 142)
        Me.groupJobSpecifics.TabIndex = 8
        Me.groupJobSpecifics.Text = "Job Specifics"
        '
        'txtInstructionGiven
        '
        Me.txtInstructionGiven.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "JobInstructions", True))
        Me.txtInstructionGiven.Location = New System.Drawing.Point(16, 114)
        Me.txtInstructionGiven.Name = "txtInstructionGiven"
        Me.txtInstructionGiven.Size = New System.Drawing.Size(414, 20)
        Me.txtInstructionGiven.TabIndex = 13
        '
        'txtSelectManager
        '
        Me.txtSelectManager.Location = New System.Drawing.Point(384, 63)
        Me.txtSelectManager.Name = "txtSelectManager"
        Me.txtSelectManager.Size = New System.Drawing.Size(46, 20)
        Me.txtSelectManager.TabIndex = 12
        Me.txtSelectManager.Text = "Select"
        '
        'txtManager
        '
        Me.txtManager.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "MadeAssignment", True))
        Me.txtManager.Location = New System.Drawing.Point(230, 63)
        Me.txtManager.Name = "txtManager"
        Me.txtManager.Size = New System.Drawing.Size(148, 20)
        Me.txtManager.TabIndex = 11
        '
        'LabelControl16
        '
        Me.LabelControl16.Location = New System.Drawing.Point(16, 93)
        Me.LabelControl16.Name = "LabelControl16"
        Me.LabelControl16.Size = New System.Drawing.Size(268, 13)
        Me.LabelControl16.TabIndex = 10
        Me.LabelControl16.Text = "Instructions employee was given prior to starting work: "
        '
        'LabelControl15
        '
        Me.LabelControl15.Location = New System.Drawing.Point(16, 62)
        Me.LabelControl15.Name = "LabelControl15"
        Me.LabelControl15.Size = New System.Drawing.Size(171, 13)
        Me.LabelControl15.TabIndex = 8
        Me.LabelControl15.Text = "Person making the work assignment"
        '
        'cboProcedures
        '
        Me.cboProcedures.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsIncidents, "JobProcedures", True))
        Me.cboProcedures.EditValue = "N/A"
        Me.cboProcedures.Location = New System.Drawing.Point(230, 32)
        Me.cboProcedures.Name = "cboProcedures"
        Me.cboProcedures.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboProcedures.Properties.Items.AddRange(New Object() {"N/A", "Yes", "No"})
        Me.cboProcedures.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboProcedures.Size = New System.Drawing.Size(100, 20)
        Me.cboProcedures.TabIndex = 7
        '
        'LabelControl14
        '
        Me.LabelControl14.Location = New System.Drawing.Point(16, 34)
        Me.LabelControl14.Name = "LabelControl14"
        Me.LabelControl14.Size = New System.Drawing.Size(208, 13)
        Me.LabelControl14.TabIndex = 6
        Me.LabelControl14.Text = "Were any specific job procedures involved?"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label10.ImageIndex = 3
        Me.Label10.ImageList = Me.HugeImages
        Me.Label10.Location = New System.Drawing.Point(15, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(147, 179)
        Me.Label10.TabIndex = 7
        Me.Label10.Text = "Job - Rick Evaluration"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'tabTreatment
        '
        Me.tabTreatment.Controls.Add(Me.groupRootCause)
        Me.tabTreatment.Controls.Add(Me.groupTreatment)
        Me.tabTreatment.Controls.Add(Me.Label11)
        Me.tabTreatment.Name = "tabTreatment"
        Me.tabTreatment.Size = New System.Drawing.Size(668, 275)
        Me.tabTreatment.Text = "Treatment-Root Cause"
        '
        'groupRootCause
        '
        Me.groupRootCause.Controls.Add(Me.btnRootCause)
        Me.groupRootCause.Controls.Add(Me.cboRootCause)
        Me.groupRootCause.Location = New System.Drawing.Point(201, 193)
        Me.groupRootCause.Name = "groupRootCause"
        Me.groupRootCause.Size = New System.Drawing.Size(446, 64)
        Me.groupRootCause.TabIndex = 10
        Me.groupRootCause.Text = "Root Cause (Running, ducking under, etc)"
        '
        'btnRootCause
        '
        Me.btnRootCause.Location = New System.Drawing.Point(299, 35)
        Me.btnRootCause.Name = "btnRootCause"
        Me.btnRootCause.Size = New System.Drawing.Size(87, 17)
        Me.btnRootCause.TabIndex = 1
        Me.btnRootCause.Text = "Manage"
        '
        'cboRootCause
        '
        Me.cboRootCause.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "RootCause", True))
        Me.cboRootCause.Location = New System.Drawing.Point(78, 32)
        Me.cboRootCause.Name = "cboRootCause"
        Me.cboRootCause.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboRootCause.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboRootCause.Size = New System.Drawing.Size(183, 20)
        Me.cboRootCause.TabIndex = 0
        '
        'groupTreatment
        '
        Me.groupTreatment.Controls.Add(Me.btbEditTreatment)
        Me.groupTreatment.Controls.Add(Me.txtTreatment)
        Me.groupTreatment.Controls.Add(Me.LabelControl19)
        Me.groupTreatment.Location = New System.Drawing.Point(204, 20)
        Me.groupTreatment.Name = "groupTreatment"
        Me.groupTreatment.Size = New System.Drawing.Size(444, 161)
        Me.groupTreatment.TabIndex = 9
        Me.groupTreatment.Text = "Medical Treatment Provided"
        '
        'btbEditTreatment
        '
        Me.btbEditTreatment.Location = New System.Drawing.Point(380, 24)
        Me.btbEditTreatment.Name = "btbEditTreatment"
        Me.btbEditTreatment.Size = New System.Drawing.Size(50, 15)
        Me.btbEditTreatment.TabIndex = 15
        Me.btbEditTreatment.Text = "Edit"
        '
        'txtTreatment
        '
        Me.txtTreatment.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "TreatmentProvided", True))
        Me.txtTreatment.Location = New System.Drawing.Point(14, 45)
        Me.txtTreatment.Name = "txtTreatment"
        Me.txtTreatment.Size = New System.Drawing.Size(416, 100)
        Me.txtTreatment.TabIndex = 14
        Me.txtTreatment.UseOptimizedRendering = True
        '
        'LabelControl19
        '
        Me.LabelControl19.Location = New System.Drawing.Point(14, 24)
        Me.LabelControl19.Name = "LabelControl19"
        Me.LabelControl19.Size = New System.Drawing.Size(208, 13)
        Me.LabelControl19.TabIndex = 13
        Me.LabelControl19.Text = "What treatment was provided and by who?"
        '
        'Label11
        '
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label11.ImageIndex = 0
        Me.Label11.ImageList = Me.HugeImages
        Me.Label11.Location = New System.Drawing.Point(15, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(147, 179)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "Medical Treatment"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'tabCauses
        '
        Me.tabCauses.Controls.Add(Me.groupBasicCause)
        Me.tabCauses.Controls.Add(Me.groupImmediate)
        Me.tabCauses.Controls.Add(Me.Label12)
        Me.tabCauses.Name = "tabCauses"
        Me.tabCauses.Size = New System.Drawing.Size(668, 275)
        Me.tabCauses.Text = "Causes"
        '
        'groupBasicCause
        '
        Me.groupBasicCause.Controls.Add(Me.LabelControl21)
        Me.groupBasicCause.Controls.Add(Me.btnEditBasicCause)
        Me.groupBasicCause.Controls.Add(Me.txtBasicCause)
        Me.groupBasicCause.Location = New System.Drawing.Point(183, 140)
        Me.groupBasicCause.Name = "groupBasicCause"
        Me.groupBasicCause.Size = New System.Drawing.Size(474, 128)
        Me.groupBasicCause.TabIndex = 11
        Me.groupBasicCause.Text = "Basic Cause "
        '
        'LabelControl21
        '
        Me.LabelControl21.Location = New System.Drawing.Point(6, 21)
        Me.LabelControl21.Name = "LabelControl21"
        Me.LabelControl21.Size = New System.Drawing.Size(330, 13)
        Me.LabelControl21.TabIndex = 4
        Me.LabelControl21.Text = "What was the underlying cause? (Personal factors, job factors, etc.)"
        '
        'btnEditBasicCause
        '
        Me.btnEditBasicCause.Location = New System.Drawing.Point(416, 25)
        Me.btnEditBasicCause.Name = "btnEditBasicCause"
        Me.btnEditBasicCause.Size = New System.Drawing.Size(50, 15)
        Me.btnEditBasicCause.TabIndex = 3
        Me.btnEditBasicCause.Text = "Edit"
        '
        'txtBasicCause
        '
        Me.txtBasicCause.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "BasicCause", True))
        Me.txtBasicCause.Location = New System.Drawing.Point(6, 42)
        Me.txtBasicCause.Name = "txtBasicCause"
        Me.txtBasicCause.Size = New System.Drawing.Size(460, 80)
        Me.txtBasicCause.TabIndex = 0
        Me.txtBasicCause.UseOptimizedRendering = True
        '
        'groupImmediate
        '
        Me.groupImmediate.Controls.Add(Me.btnEditImmediate)
        Me.groupImmediate.Controls.Add(Me.LabelControl20)
        Me.groupImmediate.Controls.Add(Me.txtImmediateCause)
        Me.groupImmediate.Location = New System.Drawing.Point(183, 8)
        Me.groupImmediate.Name = "groupImmediate"
        Me.groupImmediate.Size = New System.Drawing.Size(474, 128)
        Me.groupImmediate.TabIndex = 10
        Me.groupImmediate.Text = "Immediate Cause "
        '
        'btnEditImmediate
        '
        Me.btnEditImmediate.Location = New System.Drawing.Point(416, 25)
        Me.btnEditImmediate.Name = "btnEditImmediate"
        Me.btnEditImmediate.Size = New System.Drawing.Size(50, 15)
        Me.btnEditImmediate.TabIndex = 3
        Me.btnEditImmediate.Text = "Edit"
        '
        'LabelControl20
        '
        Me.LabelControl20.Location = New System.Drawing.Point(6, 25)
        Me.LabelControl20.Name = "LabelControl20"
        Me.LabelControl20.Size = New System.Drawing.Size(277, 13)
        Me.LabelControl20.TabIndex = 1
        Me.LabelControl20.Text = "What substandard acts or conditions caused the incident?"
        '
        'txtImmediateCause
        '
        Me.txtImmediateCause.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIncidents, "ImmediateCause", True))
        Me.txtImmediateCause.Location = New System.Drawing.Point(6, 45)
        Me.txtImmediateCause.Name = "txtImmediateCause"
        Me.txtImmediateCause.Size = New System.Drawing.Size(460, 77)
        Me.txtImmediateCause.TabIndex = 0
        Me.txtImmediateCause.UseOptimizedRendering = True
        '
        'Label12
        '
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label12.ImageIndex = 4
        Me.Label12.ImageList = Me.HugeImages
        Me.Label12.Location = New System.Drawing.Point(15, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(147, 179)
        Me.Label12.TabIndex = 9
        Me.Label12.Text = "Incident Causes"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'taIncidents
        '
        Me.taIncidents.ClearBeforeFill = True
        '
        'frmIncidentWiz
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(709, 407)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.Label14)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmIncidentWiz"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Incident Wizard"
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.tabEmployee.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.txtAge.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsIncidents, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtJobTitle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtShift.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSex.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmployeeReference.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmployeeName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSpecifics.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.txtIncTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWitness.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLocation.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboWorkStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboTreatment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateReported.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateReported.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateIncident.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateIncident.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboIncidentType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboBodyParts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabAsset.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.txtAssetDamage.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAsset.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEstCosts.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage4tabDetails.ResumeLayout(False)
        CType(Me.groupDescription, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupDescription.ResumeLayout(False)
        Me.groupDescription.PerformLayout()
        CType(Me.txtDescription.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabJob.ResumeLayout(False)
        CType(Me.groupRisk, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupRisk.ResumeLayout(False)
        Me.groupRisk.PerformLayout()
        CType(Me.cboRecurrance.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboSerenity.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupJobSpecifics, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupJobSpecifics.ResumeLayout(False)
        Me.groupJobSpecifics.PerformLayout()
        CType(Me.txtInstructionGiven.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtManager.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboProcedures.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabTreatment.ResumeLayout(False)
        CType(Me.groupRootCause, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupRootCause.ResumeLayout(False)
        CType(Me.cboRootCause.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupTreatment, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupTreatment.ResumeLayout(False)
        Me.groupTreatment.PerformLayout()
        CType(Me.txtTreatment.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCauses.ResumeLayout(False)
        CType(Me.groupBasicCause, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupBasicCause.ResumeLayout(False)
        Me.groupBasicCause.PerformLayout()
        CType(Me.txtBasicCause.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupImmediate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupImmediate.ResumeLayout(False)
        Me.groupImmediate.PerformLayout()
        CType(Me.txtImmediateCause.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrevious As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents HugeImages As System.Windows.Forms.ImageList
    Friend WithEvents TabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabEmployee As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabSpecifics As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents txtJobTitle As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents txtShift As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboSex As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtEmployeeReference As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtEmployeeName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblName As System.Windows.Forms.Label
    Friend WithEvents btnSelectEmployee As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtAge As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboWorkStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboTreatment As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateReported As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateIncident As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboIncidentType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtWitness As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtLocation As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnBodyParts As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tabAsset As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAssetDamage As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtAsset As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnSelectAsset As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents XtraTabPage4tabDetails As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents groupDescription As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtDescription As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabJob As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents groupJobSpecifics As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cboProcedures As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents groupRisk As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtInstructionGiven As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtSelectManager As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtManager As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboRecurrance As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboSerenity As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabTreatment As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents groupRootCause As DevExpress.XtraEditors.GroupControl
    Friend WithEvents groupTreatment As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtTreatment As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnRootCause As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents tabCauses As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents groupBasicCause As DevExpress.XtraEditors.GroupControl
    Friend WithEvents groupImmediate As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents txtBasicCause As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtImmediateCause As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnEditDescription As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btbEditTreatment As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnEditBasicCause As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEditImmediate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LabelControl20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents bsIncidents As System.Windows.Forms.BindingSource
    Friend WithEvents ObmeRelDataSet As BellaVel.ObmeRelDataSet
    Friend WithEvents taIncidents As BellaVel.ObmeRelDataSetTableAdapters.IncidentsTableAdapter
    Friend WithEvents txtIncTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnWitness As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboRootCause As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboBodyParts As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtEstCosts As DevExpress.XtraEditors.CalcEdit

End Class
