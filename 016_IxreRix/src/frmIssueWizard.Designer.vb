<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmIssueWizard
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
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmIssueWizard))
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip3 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.btnCancel = New DevExpress.XtraEditors.SimpleButton()
        Me.LargeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.btnAccept = New DevExpress.XtraEditors.SimpleButton()
        Me.btnNext = New DevExpress.XtraEditors.SimpleButton()
        Me.btnPrevious = New DevExpress.XtraEditors.SimpleButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.tabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.tabReporting = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.timeIssue = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.btnCrew = New DevExpress.XtraEditors.SimpleButton()
        Me.lblCrew = New DevExpress.XtraEditors.LabelControl()
        Me.btnReportedBy = New DevExpress.XtraEditors.SimpleButton()
        Me.txtReportedBy = New DevExpress.XtraEditors.TextEdit()
        Me.bsIssues = New System.Windows.Forms.BindingSource(Me.components)
        Me.ObmeRelDataSet = New IxreRix.ObmeRelDataSet()
        Me.lblReportedBy = New DevExpress.XtraEditors.LabelControl()
        Me.lblTime = New DevExpress.XtraEditors.LabelControl()
        Me.dateIssue = New DevExpress.XtraEditors.DateEdit()
        Me.lblDate = New DevExpress.XtraEditors.LabelControl()
        Me.cboCrew = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.HugeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.tabDowntime = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.lblMinutes = New DevExpress.XtraEditors.LabelControl()
        Me.spinMinutes = New DevExpress.XtraEditors.SpinEdit()
        Me.lblHours = New DevExpress.XtraEditors.LabelControl()
        Me.spinHours = New DevExpress.XtraEditors.SpinEdit()
        Me.lblDownTime = New DevExpress.XtraEditors.LabelControl()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.tabSpecifics = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl3 = New DevExpress.XtraEditors.PanelControl()
        Me.txtAssetRef = New DevExpress.XtraEditors.TextEdit()
        Me.cboStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.lblStatus = New DevExpress.XtraEditors.LabelControl()
        Me.btnClass = New DevExpress.XtraEditors.SimpleButton()
        Me.txtClassification = New DevExpress.XtraEditors.TextEdit()
        Me.lblClass = New DevExpress.XtraEditors.LabelControl()
        Me.btnIssue = New DevExpress.XtraEditors.SimpleButton()
        Me.txtIssue = New DevExpress.XtraEditors.TextEdit()
        Me.lblIssue = New DevExpress.XtraEditors.LabelControl()
        Me.btnAsset = New DevExpress.XtraEditors.SimpleButton()
        Me.txtAsset = New DevExpress.XtraEditors.TextEdit()
        Me.lblAsset = New DevExpress.XtraEditors.LabelControl()
        Me.btnLine = New DevExpress.XtraEditors.SimpleButton()
        Me.txtLine = New DevExpress.XtraEditors.TextEdit()
        Me.lblLine = New DevExpress.XtraEditors.LabelControl()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.tabContact = New DevExpress.XtraTab.XtraTabPage()
        Me.PanelControl4 = New DevExpress.XtraEditors.PanelControl()
        Me.btnSelectContact = New DevExpress.XtraEditors.SimpleButton()
        Me.txtEMail = New DevExpress.XtraEditors.TextEdit()
        Me.lblEMail = New DevExpress.XtraEditors.LabelControl()
        Me.txtPhoneNo = New DevExpress.XtraEditors.TextEdit()
        Me.lblPhoneNo = New DevExpress.XtraEditors.LabelControl()
        Me.txtContactName = New DevExpress.XtraEditors.TextEdit()
        Me.lblContactName = New DevExpress.XtraEditors.LabelControl()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tabDetails = New DevExpress.XtraTab.XtraTabPage()
        Me.memoDetails = New DevExpress.XtraEditors.MemoEdit()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.taIssues = New IxreRix.ObmeRelDataSetTableAdapters.IssuesTableAdapter()
        CType(Me.tabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabControl.SuspendLayout()
        Me.tabReporting.SuspendLayout()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.timeIssue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtReportedBy.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsIssues, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateIssue.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateIssue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboCrew.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDowntime.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.spinMinutes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.spinHours.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabSpecifics.SuspendLayout()
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl3.SuspendLayout()
        CType(Me.txtAssetRef.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtClassification.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIssue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAsset.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtLine.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabContact.SuspendLayout()
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl4.SuspendLayout()
        CType(Me.txtEMail.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtPhoneNo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtContactName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabDetails.SuspendLayout()
        CType(Me.memoDetails.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.ImageIndex = 2
        Me.btnCancel.ImageList = Me.LargeImages
        Me.btnCancel.Location = New System.Drawing.Point(546, 314)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(97, 37)
        ToolTipTitleItem1.Text = "Cancel"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Closes this Wizard without saving any changes"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.btnCancel.SuperTip = SuperToolTip1
        Me.btnCancel.TabIndex = 16
        Me.btnCancel.Text = "Cancel"
        '
        'LargeImages
        '
        Me.LargeImages.ImageStream = CType(resources.GetObject("LargeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.LargeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.LargeImages.Images.SetKeyName(0, "nav_left_green32h.png")
        Me.LargeImages.Images.SetKeyName(1, "nav_right_green32h.png")
        Me.LargeImages.Images.SetKeyName(2, "Close2_32h.png")
        Me.LargeImages.Images.SetKeyName(3, "Save32h.png")
        Me.LargeImages.Images.SetKeyName(4, "brilliant_general_wizard_32h.png")
        '
        'btnAccept
        '
        Me.btnAccept.Appearance.Options.UseTextOptions = True
        Me.btnAccept.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.NoWrap
        Me.btnAccept.ImageIndex = 3
        Me.btnAccept.ImageList = Me.LargeImages
        Me.btnAccept.Location = New System.Drawing.Point(238, 314)
        Me.btnAccept.Name = "btnAccept"
        Me.btnAccept.Size = New System.Drawing.Size(97, 37)
        ToolTipTitleItem2.Text = "Save and Close"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Save changes to the database and closes this Wizard."
        SuperToolTip2.Items.Add(ToolTipTitleItem2)
        SuperToolTip2.Items.Add(ToolTipItem2)
        Me.btnAccept.SuperTip = SuperToolTip2
        Me.btnAccept.TabIndex = 15
        Me.btnAccept.Text = "Save and Close"
        '
        'btnNext
        '
        Me.btnNext.ImageIndex = 1
        Me.btnNext.ImageList = Me.LargeImages
        Me.btnNext.Location = New System.Drawing.Point(125, 314)
        Me.btnNext.Name = "btnNext"
        Me.btnNext.Size = New System.Drawing.Size(97, 37)
        ToolTipTitleItem3.Text = "Move Next"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Selects the next tab."
        SuperToolTip3.Items.Add(ToolTipTitleItem3)
        SuperToolTip3.Items.Add(ToolTipItem3)
        Me.btnNext.SuperTip = SuperToolTip3
        Me.btnNext.TabIndex = 14
        Me.btnNext.Text = "Next"
        '
        'btnPrevious
        '
        Me.btnPrevious.Enabled = False
        Me.btnPrevious.ImageIndex = 0
        Me.btnPrevious.ImageList = Me.LargeImages
        Me.btnPrevious.Location = New System.Drawing.Point(22, 314)
        Me.btnPrevious.Name = "btnPrevious"
        Me.btnPrevious.Size = New System.Drawing.Size(97, 37)
        ToolTipTitleItem4.Text = "Move Previous"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Selects the previous tab."
        SuperToolTip4.Items.Add(ToolTipTitleItem4)
        SuperToolTip4.Items.Add(ToolTipItem4)
        Me.btnPrevious.SuperTip = SuperToolTip4
        Me.btnPrevious.TabIndex = 13
        Me.btnPrevious.Text = "Previous"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label14.ImageIndex = 4
        Me.Label14.ImageList = Me.LargeImages
        Me.Label14.Location = New System.Drawing.Point(12, 9)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(312, 29)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "     Issue Creation Wizard"
        '
        'tabControl
        '
        Me.tabControl.Location = New System.Drawing.Point(24, 53)
        Me.tabControl.Name = "tabControl"
        Me.tabControl.SelectedTabPage = Me.tabReporting
        Me.tabControl.Size = New System.Drawing.Size(618, 255)
        Me.tabControl.TabIndex = 17
        Me.tabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabReporting, Me.tabDowntime, Me.tabSpecifics, Me.tabContact, Me.tabDetails})
        '
        'tabReporting
        '
        Me.tabReporting.Controls.Add(Me.PanelControl1)
        Me.tabReporting.Controls.Add(Me.Label1)
        Me.tabReporting.Name = "tabReporting"
        Me.tabReporting.Size = New System.Drawing.Size(612, 227)
        Me.tabReporting.Text = "Reporting"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.timeIssue)
        Me.PanelControl1.Controls.Add(Me.btnCrew)
        Me.PanelControl1.Controls.Add(Me.lblCrew)
        Me.PanelControl1.Controls.Add(Me.btnReportedBy)
        Me.PanelControl1.Controls.Add(Me.txtReportedBy)
        Me.PanelControl1.Controls.Add(Me.lblReportedBy)
        Me.PanelControl1.Controls.Add(Me.lblTime)
        Me.PanelControl1.Controls.Add(Me.dateIssue)
        Me.PanelControl1.Controls.Add(Me.lblDate)
        Me.PanelControl1.Controls.Add(Me.cboCrew)
        Me.PanelControl1.Location = New System.Drawing.Point(183, 20)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(411, 193)
        Me.PanelControl1.TabIndex = 3
        '
        'timeIssue
        '
        Me.timeIssue.Location = New System.Drawing.Point(142, 62)
        Me.timeIssue.Name = "timeIssue"
        Me.timeIssue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.timeIssue.Properties.MaxLength = 10
        Me.timeIssue.Size = New System.Drawing.Size(122, 20)
        Me.timeIssue.TabIndex = 10
        '
        'btnCrew
        '
        Me.btnCrew.Location = New System.Drawing.Point(338, 129)
        Me.btnCrew.Name = "btnCrew"
        Me.btnCrew.Size = New System.Drawing.Size(52, 17)
        Me.btnCrew.TabIndex = 9
        Me.btnCrew.Text = "Manage"
        '
        'lblCrew
        '
        Me.lblCrew.Location = New System.Drawing.Point(32, 126)
        Me.lblCrew.Name = "lblCrew"
        Me.lblCrew.Size = New System.Drawing.Size(63, 13)
        Me.lblCrew.TabIndex = 7
        Me.lblCrew.Text = "Shift or Crew"
        '
        'btnReportedBy
        '
        Me.btnReportedBy.Location = New System.Drawing.Point(338, 93)
        Me.btnReportedBy.Name = "btnReportedBy"
        Me.btnReportedBy.Size = New System.Drawing.Size(52, 17)
        Me.btnReportedBy.TabIndex = 6
        Me.btnReportedBy.Text = "Select"
        '
        'txtReportedBy
        '
        Me.txtReportedBy.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "ReportedBy", True))
        Me.txtReportedBy.Location = New System.Drawing.Point(142, 90)
        Me.txtReportedBy.Name = "txtReportedBy"
        Me.txtReportedBy.Size = New System.Drawing.Size(178, 20)
        Me.txtReportedBy.TabIndex = 5
        '
        'bsIssues
        '
        Me.bsIssues.DataMember = "Issues"
        Me.bsIssues.DataSource = Me.ObmeRelDataSet
        '
        'ObmeRelDataSet
        '
        Me.ObmeRelDataSet.DataSetName = "ObmeRelDataSet"
        Me.ObmeRelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblReportedBy
        '
        Me.lblReportedBy.Location = New System.Drawing.Point(32, 90)
        Me.lblReportedBy.Name = "lblReportedBy"
        Me.lblReportedBy.Size = New System.Drawing.Size(60, 13)
        Me.lblReportedBy.TabIndex = 4
        Me.lblReportedBy.Text = "Reported By"
        '
        'lblTime
        '
        Me.lblTime.Location = New System.Drawing.Point(31, 62)
        Me.lblTime.Name = "lblTime"
        Me.lblTime.Size = New System.Drawing.Size(64, 13)
        Me.lblTime.TabIndex = 2
        Me.lblTime.Text = "Time of Issue"
        '
        'dateIssue
        '
        Me.dateIssue.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsIssues, "IssueDate", True))
        Me.dateIssue.EditValue = Nothing
        Me.dateIssue.Location = New System.Drawing.Point(142, 29)
        Me.dateIssue.Name = "dateIssue"
        Me.dateIssue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateIssue.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateIssue.Size = New System.Drawing.Size(122, 20)
        Me.dateIssue.TabIndex = 1
        '
        'lblDate
        '
        Me.lblDate.Location = New System.Drawing.Point(31, 32)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(65, 13)
        Me.lblDate.TabIndex = 0
        Me.lblDate.Text = "Date of Issue"
        '
        'cboCrew
        '
        Me.cboCrew.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "Crew", True))
        Me.cboCrew.Location = New System.Drawing.Point(142, 126)
        Me.cboCrew.Name = "cboCrew"
        Me.cboCrew.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboCrew.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboCrew.Size = New System.Drawing.Size(122, 20)
        Me.cboCrew.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label1.ImageIndex = 5
        Me.Label1.ImageList = Me.HugeImages
        Me.Label1.Location = New System.Drawing.Point(15, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(147, 179)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "Reporting Information"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'HugeImages
        '
        Me.HugeImages.ImageStream = CType(resources.GetObject("HugeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.HugeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.HugeImages.Images.SetKeyName(0, "IssueSettings.png")
        Me.HugeImages.Images.SetKeyName(1, "Warning128.png")
        Me.HugeImages.Images.SetKeyName(2, "WarningContact.png")
        Me.HugeImages.Images.SetKeyName(3, "WarningDownTime.png")
        Me.HugeImages.Images.SetKeyName(4, "WarningAssets.png")
        Me.HugeImages.Images.SetKeyName(5, "WarningRecording128.png")
        '
        'tabDowntime
        '
        Me.tabDowntime.Controls.Add(Me.PanelControl2)
        Me.tabDowntime.Controls.Add(Me.Label2)
        Me.tabDowntime.Name = "tabDowntime"
        Me.tabDowntime.Size = New System.Drawing.Size(612, 227)
        Me.tabDowntime.Text = "Down Time"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.lblMinutes)
        Me.PanelControl2.Controls.Add(Me.spinMinutes)
        Me.PanelControl2.Controls.Add(Me.lblHours)
        Me.PanelControl2.Controls.Add(Me.spinHours)
        Me.PanelControl2.Controls.Add(Me.lblDownTime)
        Me.PanelControl2.Location = New System.Drawing.Point(213, 63)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(347, 100)
        Me.PanelControl2.TabIndex = 4
        '
        'lblMinutes
        '
        Me.lblMinutes.Location = New System.Drawing.Point(279, 49)
        Me.lblMinutes.Name = "lblMinutes"
        Me.lblMinutes.Size = New System.Drawing.Size(37, 13)
        Me.lblMinutes.TabIndex = 4
        Me.lblMinutes.Text = "Minutes"
        '
        'spinMinutes
        '
        Me.spinMinutes.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsIssues, "DownTime", True))
        Me.spinMinutes.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinMinutes.Location = New System.Drawing.Point(184, 46)
        Me.spinMinutes.Name = "spinMinutes"
        Me.spinMinutes.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinMinutes.Properties.MaxValue = New Decimal(New Integer() {59, 0, 0, 0})
        Me.spinMinutes.Size = New System.Drawing.Size(77, 20)
        Me.spinMinutes.TabIndex = 3
        '
        'lblHours
        '
        Me.lblHours.Location = New System.Drawing.Point(129, 49)
        Me.lblHours.Name = "lblHours"
        Me.lblHours.Size = New System.Drawing.Size(28, 13)
        Me.lblHours.TabIndex = 2
        Me.lblHours.Text = "Hours"
        '
        'spinHours
        '
        Me.spinHours.EditValue = New Decimal(New Integer() {0, 0, 0, 0})
        Me.spinHours.Location = New System.Drawing.Point(34, 46)
        Me.spinHours.Name = "spinHours"
        Me.spinHours.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.spinHours.Size = New System.Drawing.Size(77, 20)
        Me.spinHours.TabIndex = 1
        '
        'lblDownTime
        '
        Me.lblDownTime.Location = New System.Drawing.Point(34, 16)
        Me.lblDownTime.Name = "lblDownTime"
        Me.lblDownTime.Size = New System.Drawing.Size(103, 13)
        Me.lblDownTime.TabIndex = 0
        Me.lblDownTime.Text = "Down Time Recording"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label2.ImageIndex = 3
        Me.Label2.ImageList = Me.HugeImages
        Me.Label2.Location = New System.Drawing.Point(15, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(147, 179)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Asset Down Time"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'tabSpecifics
        '
        Me.tabSpecifics.Controls.Add(Me.PanelControl3)
        Me.tabSpecifics.Controls.Add(Me.Label3)
        Me.tabSpecifics.Name = "tabSpecifics"
        Me.tabSpecifics.Size = New System.Drawing.Size(612, 227)
        Me.tabSpecifics.Text = "Specifics"
        '
        'PanelControl3
        '
        Me.PanelControl3.Controls.Add(Me.txtAssetRef)
        Me.PanelControl3.Controls.Add(Me.cboStatus)
        Me.PanelControl3.Controls.Add(Me.lblStatus)
        Me.PanelControl3.Controls.Add(Me.btnClass)
        Me.PanelControl3.Controls.Add(Me.txtClassification)
        Me.PanelControl3.Controls.Add(Me.lblClass)
        Me.PanelControl3.Controls.Add(Me.btnIssue)
        Me.PanelControl3.Controls.Add(Me.txtIssue)
        Me.PanelControl3.Controls.Add(Me.lblIssue)
        Me.PanelControl3.Controls.Add(Me.btnAsset)
        Me.PanelControl3.Controls.Add(Me.txtAsset)
        Me.PanelControl3.Controls.Add(Me.lblAsset)
        Me.PanelControl3.Controls.Add(Me.btnLine)
        Me.PanelControl3.Controls.Add(Me.txtLine)
        Me.PanelControl3.Controls.Add(Me.lblLine)
        Me.PanelControl3.Location = New System.Drawing.Point(168, 14)
        Me.PanelControl3.Name = "PanelControl3"
        Me.PanelControl3.Size = New System.Drawing.Size(432, 200)
        Me.PanelControl3.TabIndex = 5
        '
        'txtAssetRef
        '
        Me.txtAssetRef.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "AssetRef", True))
        Me.txtAssetRef.Location = New System.Drawing.Point(271, 52)
        Me.txtAssetRef.Name = "txtAssetRef"
        Me.txtAssetRef.Properties.MaxLength = 20
        Me.txtAssetRef.Properties.ReadOnly = True
        Me.txtAssetRef.Size = New System.Drawing.Size(76, 20)
        Me.txtAssetRef.TabIndex = 19
        '
        'cboStatus
        '
        Me.cboStatus.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "Status", True))
        Me.cboStatus.Location = New System.Drawing.Point(111, 162)
        Me.cboStatus.Name = "cboStatus"
        Me.cboStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboStatus.Properties.Items.AddRange(New Object() {"Issue Resolved", "Information Only", "Needs Attention", ">>URGENT ISSUE<<"})
        Me.cboStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboStatus.Size = New System.Drawing.Size(145, 20)
        Me.cboStatus.TabIndex = 18
        '
        'lblStatus
        '
        Me.lblStatus.Location = New System.Drawing.Point(15, 162)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(35, 13)
        Me.lblStatus.TabIndex = 17
        Me.lblStatus.Text = "Status:"
        '
        'btnClass
        '
        Me.btnClass.Location = New System.Drawing.Point(353, 123)
        Me.btnClass.Name = "btnClass"
        Me.btnClass.Size = New System.Drawing.Size(52, 17)
        Me.btnClass.TabIndex = 16
        Me.btnClass.Text = "Select"
        '
        'txtClassification
        '
        Me.txtClassification.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "Classification", True))
        Me.txtClassification.Location = New System.Drawing.Point(111, 124)
        Me.txtClassification.Name = "txtClassification"
        Me.txtClassification.Properties.ReadOnly = True
        Me.txtClassification.Size = New System.Drawing.Size(236, 20)
        Me.txtClassification.TabIndex = 15
        '
        'lblClass
        '
        Me.lblClass.Location = New System.Drawing.Point(15, 127)
        Me.lblClass.Name = "lblClass"
        Me.lblClass.Size = New System.Drawing.Size(66, 13)
        Me.lblClass.TabIndex = 14
        Me.lblClass.Text = "Classification:"
        '
        'btnIssue
        '
        Me.btnIssue.Location = New System.Drawing.Point(353, 88)
        Me.btnIssue.Name = "btnIssue"
        Me.btnIssue.Size = New System.Drawing.Size(52, 17)
        Me.btnIssue.TabIndex = 13
        Me.btnIssue.Text = "Select"
        '
        'txtIssue
        '
        Me.txtIssue.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "Issue", True))
        Me.txtIssue.Location = New System.Drawing.Point(111, 89)
        Me.txtIssue.Name = "txtIssue"
        Me.txtIssue.Properties.ReadOnly = True
        Me.txtIssue.Size = New System.Drawing.Size(236, 20)
        Me.txtIssue.TabIndex = 12
        '
        'lblIssue
        '
        Me.lblIssue.Location = New System.Drawing.Point(15, 92)
        Me.lblIssue.Name = "lblIssue"
        Me.lblIssue.Size = New System.Drawing.Size(78, 13)
        Me.lblIssue.TabIndex = 11
        Me.lblIssue.Text = "Problem - Issue:"
        '
        'btnAsset
        '
        Me.btnAsset.Location = New System.Drawing.Point(353, 51)
        Me.btnAsset.Name = "btnAsset"
        Me.btnAsset.Size = New System.Drawing.Size(52, 17)
        Me.btnAsset.TabIndex = 10
        Me.btnAsset.Text = "Select"
        '
        'txtAsset
        '
        Me.txtAsset.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "AssetName", True))
        Me.txtAsset.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.bsIssues, "AssetID", True))
        Me.txtAsset.Location = New System.Drawing.Point(111, 52)
        Me.txtAsset.Name = "txtAsset"
        Me.txtAsset.Properties.ReadOnly = True
        Me.txtAsset.Size = New System.Drawing.Size(154, 20)
        Me.txtAsset.TabIndex = 9
        '
        'lblAsset
        '
        Me.lblAsset.Location = New System.Drawing.Point(15, 55)
        Me.lblAsset.Name = "lblAsset"
        Me.lblAsset.Size = New System.Drawing.Size(31, 13)
        Me.lblAsset.TabIndex = 8
        Me.lblAsset.Text = "Asset:"
        '
        'btnLine
        '
        Me.btnLine.Location = New System.Drawing.Point(353, 16)
        Me.btnLine.Name = "btnLine"
        Me.btnLine.Size = New System.Drawing.Size(52, 17)
        Me.btnLine.TabIndex = 7
        Me.btnLine.Text = "Select"
        '
        'txtLine
        '
        Me.txtLine.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "Line", True))
        Me.txtLine.Location = New System.Drawing.Point(111, 17)
        Me.txtLine.Name = "txtLine"
        Me.txtLine.Properties.ReadOnly = True
        Me.txtLine.Size = New System.Drawing.Size(236, 20)
        Me.txtLine.TabIndex = 1
        '
        'lblLine
        '
        Me.lblLine.Location = New System.Drawing.Point(15, 20)
        Me.lblLine.Name = "lblLine"
        Me.lblLine.Size = New System.Drawing.Size(79, 13)
        Me.lblLine.TabIndex = 0
        Me.lblLine.Text = "Line or Location:"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label3.ImageIndex = 0
        Me.Label3.ImageList = Me.HugeImages
        Me.Label3.Location = New System.Drawing.Point(15, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(147, 179)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Issue Specifics"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'tabContact
        '
        Me.tabContact.Controls.Add(Me.PanelControl4)
        Me.tabContact.Controls.Add(Me.Label4)
        Me.tabContact.Name = "tabContact"
        Me.tabContact.Size = New System.Drawing.Size(612, 227)
        Me.tabContact.Text = "Contact"
        '
        'PanelControl4
        '
        Me.PanelControl4.Controls.Add(Me.btnSelectContact)
        Me.PanelControl4.Controls.Add(Me.txtEMail)
        Me.PanelControl4.Controls.Add(Me.lblEMail)
        Me.PanelControl4.Controls.Add(Me.txtPhoneNo)
        Me.PanelControl4.Controls.Add(Me.lblPhoneNo)
        Me.PanelControl4.Controls.Add(Me.txtContactName)
        Me.PanelControl4.Controls.Add(Me.lblContactName)
        Me.PanelControl4.Location = New System.Drawing.Point(206, 30)
        Me.PanelControl4.Name = "PanelControl4"
        Me.PanelControl4.Size = New System.Drawing.Size(373, 169)
        Me.PanelControl4.TabIndex = 6
        '
        'btnSelectContact
        '
        Me.btnSelectContact.Location = New System.Drawing.Point(229, 131)
        Me.btnSelectContact.Name = "btnSelectContact"
        Me.btnSelectContact.Size = New System.Drawing.Size(93, 23)
        Me.btnSelectContact.TabIndex = 8
        Me.btnSelectContact.Text = "Select"
        '
        'txtEMail
        '
        Me.txtEMail.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "ContactEMail", True))
        Me.txtEMail.Location = New System.Drawing.Point(147, 96)
        Me.txtEMail.Name = "txtEMail"
        Me.txtEMail.Size = New System.Drawing.Size(175, 20)
        Me.txtEMail.TabIndex = 7
        '
        'lblEMail
        '
        Me.lblEMail.Location = New System.Drawing.Point(31, 99)
        Me.lblEMail.Name = "lblEMail"
        Me.lblEMail.Size = New System.Drawing.Size(32, 13)
        Me.lblEMail.TabIndex = 6
        Me.lblEMail.Text = "E-Mail:"
        '
        'txtPhoneNo
        '
        Me.txtPhoneNo.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "ContactPhone", True))
        Me.txtPhoneNo.Location = New System.Drawing.Point(147, 61)
        Me.txtPhoneNo.Name = "txtPhoneNo"
        Me.txtPhoneNo.Size = New System.Drawing.Size(175, 20)
        Me.txtPhoneNo.TabIndex = 5
        '
        'lblPhoneNo
        '
        Me.lblPhoneNo.Location = New System.Drawing.Point(31, 64)
        Me.lblPhoneNo.Name = "lblPhoneNo"
        Me.lblPhoneNo.Size = New System.Drawing.Size(74, 13)
        Me.lblPhoneNo.TabIndex = 4
        Me.lblPhoneNo.Text = "Phone Number:"
        '
        'txtContactName
        '
        Me.txtContactName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "ContactName", True))
        Me.txtContactName.Location = New System.Drawing.Point(147, 26)
        Me.txtContactName.Name = "txtContactName"
        Me.txtContactName.Size = New System.Drawing.Size(175, 20)
        Me.txtContactName.TabIndex = 3
        '
        'lblContactName
        '
        Me.lblContactName.Location = New System.Drawing.Point(31, 29)
        Me.lblContactName.Name = "lblContactName"
        Me.lblContactName.Size = New System.Drawing.Size(72, 13)
        Me.lblContactName.TabIndex = 2
        Me.lblContactName.Text = "Contact Name:"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label4.ImageIndex = 2
        Me.Label4.ImageList = Me.HugeImages
        Me.Label4.Location = New System.Drawing.Point(15, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(147, 179)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Contact Information"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'tabDetails
        '
        Me.tabDetails.Controls.Add(Me.memoDetails)
        Me.tabDetails.Controls.Add(Me.Label5)
        Me.tabDetails.Name = "tabDetails"
        Me.tabDetails.Size = New System.Drawing.Size(612, 227)
        Me.tabDetails.Text = "Details"
        '
        'memoDetails
        '
        Me.memoDetails.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsIssues, "IssueDetails", True))
        Me.memoDetails.Location = New System.Drawing.Point(228, 30)
        Me.memoDetails.Name = "memoDetails"
        Me.memoDetails.Size = New System.Drawing.Size(347, 169)
        Me.memoDetails.TabIndex = 7
        Me.memoDetails.UseOptimizedRendering = True
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.Label5.ImageIndex = 1
        Me.Label5.ImageList = Me.HugeImages
        Me.Label5.Location = New System.Drawing.Point(15, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(147, 179)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "Issue Details"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.BottomCenter
        '
        'taIssues
        '
        Me.taIssues.ClearBeforeFill = True
        '
        'frmIssueWizard
        '
        Me.AcceptButton = Me.btnAccept
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(662, 361)
        Me.Controls.Add(Me.tabControl)
        Me.Controls.Add(Me.btnCancel)
        Me.Controls.Add(Me.btnAccept)
        Me.Controls.Add(Me.btnNext)
        Me.Controls.Add(Me.btnPrevious)
        Me.Controls.Add(Me.Label14)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmIssueWizard"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Issue Creation Wizard"
        CType(Me.tabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabControl.ResumeLayout(False)
        Me.tabReporting.ResumeLayout(False)
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.timeIssue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtReportedBy.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsIssues, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateIssue.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateIssue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboCrew.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDowntime.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.spinMinutes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.spinHours.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabSpecifics.ResumeLayout(False)
        CType(Me.PanelControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl3.ResumeLayout(False)
        Me.PanelControl3.PerformLayout()
        CType(Me.txtAssetRef.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtClassification.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIssue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAsset.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtLine.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabContact.ResumeLayout(False)
        CType(Me.PanelControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl4.ResumeLayout(False)
        Me.PanelControl4.PerformLayout()
        CType(Me.txtEMail.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtPhoneNo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtContactName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabDetails.ResumeLayout(False)
        CType(Me.memoDetails.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnNext As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnPrevious As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents tabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabReporting As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabDowntime As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents HugeImages As System.Windows.Forms.ImageList
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents dateIssue As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnReportedBy As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtReportedBy As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblReportedBy As DevExpress.XtraEditors.LabelControl
    Friend WithEvents lblTime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnCrew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblCrew As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents tabSpecifics As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents lblMinutes As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinMinutes As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblHours As DevExpress.XtraEditors.LabelControl
    Friend WithEvents spinHours As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents lblDownTime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents tabContact As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents PanelControl3 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnLine As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtLine As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblLine As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnAsset As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtAsset As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblAsset As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnIssue As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtIssue As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblIssue As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblStatus As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnClass As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtClassification As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblClass As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabDetails As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PanelControl4 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents btnSelectContact As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtEMail As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblEMail As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtPhoneNo As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblPhoneNo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtContactName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblContactName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents bsIssues As System.Windows.Forms.BindingSource
    Friend WithEvents ObmeRelDataSet As IxreRix.ObmeRelDataSet
    Friend WithEvents taIssues As IxreRix.ObmeRelDataSetTableAdapters.IssuesTableAdapter
    Friend WithEvents memoDetails As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents cboCrew As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents timeIssue As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtAssetRef As DevExpress.XtraEditors.TextEdit
End Class
