<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucAssociate
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucAssociate))
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.smallImages = New System.Windows.Forms.ImageList(Me.components)
        Me.rbDBMoveFirst = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMovePrevious = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMoveNext = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMoveLast = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBAddNew = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBSaveChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBCancelChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.rbAddRecord = New DevExpress.XtraBars.BarButtonItem()
        Me.rbSaveRecord = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPreview = New DevExpress.XtraBars.BarButtonItem()
        Me.rbClose = New DevExpress.XtraBars.BarButtonItem()
        Me.lblRecordxOFx = New DevExpress.XtraBars.BarStaticItem()
        Me.largeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.rpHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgRecords = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgPrint = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgExit = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.groupDetails = New DevExpress.XtraEditors.GroupControl()
        Me.txtIncidentTime = New DevExpress.XtraEditors.TextEdit()
        Me.lblIncidentTime = New DevExpress.XtraEditors.LabelControl()
        Me.txtIncidentDate = New DevExpress.XtraEditors.TextEdit()
        Me.lblIncidentDate = New DevExpress.XtraEditors.LabelControl()
        Me.txtEmployeeName = New DevExpress.XtraEditors.TextEdit()
        Me.bnlAssociate = New DevExpress.XtraEditors.LabelControl()
        Me.TabControl = New DevExpress.XtraTab.XtraTabControl()
        Me.tabFacts = New DevExpress.XtraTab.XtraTabPage()
        Me.groupJobSteps = New DevExpress.XtraEditors.GroupControl()
        Me.btnEditJobSteps = New DevExpress.XtraEditors.SimpleButton()
        Me.txtJobSteps = New DevExpress.XtraEditors.MemoEdit()
        Me.bsAssociate = New System.Windows.Forms.BindingSource(Me.components)
        Me.ObmeRelDataSet = New BellaVel.ObmeRelDataSet()
        Me.lblJobSteps = New DevExpress.XtraEditors.LabelControl()
        Me.tabCauses = New DevExpress.XtraTab.XtraTabPage()
        Me.groupCauses = New DevExpress.XtraEditors.GroupControl()
        Me.btnEditCause = New DevExpress.XtraEditors.SimpleButton()
        Me.txtCause = New DevExpress.XtraEditors.MemoEdit()
        Me.lblCauses = New DevExpress.XtraEditors.LabelControl()
        Me.groupWhatHappened = New DevExpress.XtraEditors.GroupControl()
        Me.btnEditWhatHappened = New DevExpress.XtraEditors.SimpleButton()
        Me.txtWhatHappened = New DevExpress.XtraEditors.MemoEdit()
        Me.lblWhatHappened = New DevExpress.XtraEditors.LabelControl()
        Me.tabPrevention = New DevExpress.XtraTab.XtraTabPage()
        Me.groupAssociate = New DevExpress.XtraEditors.GroupControl()
        Me.dateIncident = New DevExpress.XtraEditors.DateEdit()
        Me.lblDate = New DevExpress.XtraEditors.LabelControl()
        Me.btbSelectEmployee = New DevExpress.XtraEditors.SimpleButton()
        Me.txtAssociateName = New DevExpress.XtraEditors.TextEdit()
        Me.lblName = New DevExpress.XtraEditors.LabelControl()
        Me.groupPrevention = New DevExpress.XtraEditors.GroupControl()
        Me.btnEditPrevention = New DevExpress.XtraEditors.SimpleButton()
        Me.txtPrevention = New DevExpress.XtraEditors.MemoEdit()
        Me.lblPrevention = New DevExpress.XtraEditors.LabelControl()
        Me.taAssociate = New BellaVel.ObmeRelDataSetTableAdapters.AssociateTableAdapter()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupDetails.SuspendLayout()
        CType(Me.txtIncidentTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncidentDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmployeeName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.tabFacts.SuspendLayout()
        CType(Me.groupJobSteps, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupJobSteps.SuspendLayout()
        CType(Me.txtJobSteps.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsAssociate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabCauses.SuspendLayout()
        CType(Me.groupCauses, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupCauses.SuspendLayout()
        CType(Me.txtCause.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupWhatHappened, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupWhatHappened.SuspendLayout()
        CType(Me.txtWhatHappened.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabPrevention.SuspendLayout()
        CType(Me.groupAssociate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupAssociate.SuspendLayout()
        CType(Me.dateIncident.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateIncident.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtAssociateName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupPrevention, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupPrevention.SuspendLayout()
        CType(Me.txtPrevention.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ApplicationButtonText = Nothing
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.smallImages
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.rbDBMoveFirst, Me.rbDBMovePrevious, Me.rbDBMoveNext, Me.rbDBMoveLast, Me.rbDBAddNew, Me.rbDBDelete, Me.rbDBSaveChanges, Me.rbDBCancelChanges, Me.rbAddRecord, Me.rbSaveRecord, Me.rbPreview, Me.rbClose, Me.lblRecordxOFx})
        Me.RibbonControl1.LargeImages = Me.largeImages
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 14
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rpHome})
        Me.RibbonControl1.Size = New System.Drawing.Size(1000, 140)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveFirst)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMovePrevious)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveNext)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveLast)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBAddNew, True)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBDelete)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBSaveChanges)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBCancelChanges, True)
        '
        'smallImages
        '
        Me.smallImages.ImageStream = CType(resources.GetObject("smallImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.smallImages.TransparentColor = System.Drawing.Color.Transparent
        Me.smallImages.Images.SetKeyName(0, "cancel16_h.png")
        Me.smallImages.Images.SetKeyName(1, "delete16_h.png")
        Me.smallImages.Images.SetKeyName(2, "first16_h.png")
        Me.smallImages.Images.SetKeyName(3, "insert16_h.png")
        Me.smallImages.Images.SetKeyName(4, "last16_h.png")
        Me.smallImages.Images.SetKeyName(5, "next16_h.png")
        Me.smallImages.Images.SetKeyName(6, "post16_h.png")
        Me.smallImages.Images.SetKeyName(7, "previous16_h.png")
        '
        'rbDBMoveFirst
        '
        Me.rbDBMoveFirst.Caption = "Move First"
        Me.rbDBMoveFirst.Id = 1
        Me.rbDBMoveFirst.ImageIndex = 2
        Me.rbDBMoveFirst.Name = "rbDBMoveFirst"
        '
        'rbDBMovePrevious
        '
        Me.rbDBMovePrevious.Caption = "Move Previous"
        Me.rbDBMovePrevious.Id = 2
        Me.rbDBMovePrevious.ImageIndex = 7
        Me.rbDBMovePrevious.Name = "rbDBMovePrevious"
        '
        'rbDBMoveNext
        '
        Me.rbDBMoveNext.Caption = "Move Next"
        Me.rbDBMoveNext.Id = 3
        Me.rbDBMoveNext.ImageIndex = 5
        Me.rbDBMoveNext.Name = "rbDBMoveNext"
        '
        'rbDBMoveLast
        '
        Me.rbDBMoveLast.Caption = "Move Last"
        Me.rbDBMoveLast.Id = 4
        Me.rbDBMoveLast.ImageIndex = 4
        Me.rbDBMoveLast.Name = "rbDBMoveLast"
        '
        'rbDBAddNew
        '
        Me.rbDBAddNew.Caption = "Add New"
        Me.rbDBAddNew.Id = 5
        Me.rbDBAddNew.ImageIndex = 3
        Me.rbDBAddNew.Name = "rbDBAddNew"
        '
        'rbDBDelete
        '
        Me.rbDBDelete.Caption = "Delete Record"
        Me.rbDBDelete.Id = 6
        Me.rbDBDelete.ImageIndex = 1
        Me.rbDBDelete.Name = "rbDBDelete"
        '
        'rbDBSaveChanges
        '
        Me.rbDBSaveChanges.Caption = "Save Changes"
        Me.rbDBSaveChanges.Id = 7
        Me.rbDBSaveChanges.ImageIndex = 6
        Me.rbDBSaveChanges.Name = "rbDBSaveChanges"
        '
        'rbDBCancelChanges
        '
        Me.rbDBCancelChanges.Caption = "Cancel Changes"
        Me.rbDBCancelChanges.Id = 8
        Me.rbDBCancelChanges.ImageIndex = 0
        Me.rbDBCancelChanges.Name = "rbDBCancelChanges"
        '
        'rbAddRecord
        '
        Me.rbAddRecord.Caption = "Add Record"
        Me.rbAddRecord.Id = 9
        Me.rbAddRecord.LargeImageIndex = 0
        Me.rbAddRecord.Name = "rbAddRecord"
        '
        'rbSaveRecord
        '
        Me.rbSaveRecord.Caption = "Save Record"
        Me.rbSaveRecord.Id = 10
        Me.rbSaveRecord.LargeImageIndex = 1
        Me.rbSaveRecord.Name = "rbSaveRecord"
        '
        'rbPreview
        '
        Me.rbPreview.Caption = "Print Preview"
        Me.rbPreview.Id = 11
        Me.rbPreview.LargeImageIndex = 3
        Me.rbPreview.Name = "rbPreview"
        '
        'rbClose
        '
        Me.rbClose.Caption = "Close"
        Me.rbClose.Id = 12
        Me.rbClose.LargeImageIndex = 2
        Me.rbClose.Name = "rbClose"
        '
        'lblRecordxOFx
        '
        Me.lblRecordxOFx.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lblRecordxOFx.Caption = "No Current Record"
        Me.lblRecordxOFx.Id = 13
        Me.lblRecordxOFx.Name = "lblRecordxOFx"
        Me.lblRecordxOFx.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "2Safety_Employee_Add_32h.png")
        Me.largeImages.Images.SetKeyName(1, "2Safety_Employee_Save_32h.png")
        Me.largeImages.Images.SetKeyName(2, "CloseHeaderAndFooter_32x32h.png")
        Me.largeImages.Images.SetKeyName(3, "Preview_32x32h.png")
        '
        'rpHome
        '
        Me.rpHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgRecords, Me.rgPrint, Me.rgExit})
        Me.rpHome.Name = "rpHome"
        Me.rpHome.Text = "Associate Report"
        '
        'rgRecords
        '
        Me.rgRecords.ItemLinks.Add(Me.rbAddRecord)
        Me.rgRecords.ItemLinks.Add(Me.rbSaveRecord)
        Me.rgRecords.Name = "rgRecords"
        Me.rgRecords.ShowCaptionButton = False
        Me.rgRecords.Text = "Records"
        '
        'rgPrint
        '
        Me.rgPrint.ItemLinks.Add(Me.rbPreview)
        Me.rgPrint.Name = "rgPrint"
        Me.rgPrint.ShowCaptionButton = False
        Me.rgPrint.Text = "Print"
        '
        'rgExit
        '
        Me.rgExit.ItemLinks.Add(Me.rbClose)
        Me.rgExit.Name = "rgExit"
        Me.rgExit.ShowCaptionButton = False
        Me.rgExit.Text = "Exit"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblRecordxOFx)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 635)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1000, 25)
        '
        'groupDetails
        '
        Me.groupDetails.Controls.Add(Me.txtIncidentTime)
        Me.groupDetails.Controls.Add(Me.lblIncidentTime)
        Me.groupDetails.Controls.Add(Me.txtIncidentDate)
        Me.groupDetails.Controls.Add(Me.lblIncidentDate)
        Me.groupDetails.Controls.Add(Me.txtEmployeeName)
        Me.groupDetails.Controls.Add(Me.bnlAssociate)
        Me.groupDetails.Location = New System.Drawing.Point(33, 160)
        Me.groupDetails.Name = "groupDetails"
        Me.groupDetails.Size = New System.Drawing.Size(911, 58)
        Me.groupDetails.TabIndex = 2
        Me.groupDetails.Text = "Incident Details"
        '
        'txtIncidentTime
        '
        Me.txtIncidentTime.Location = New System.Drawing.Point(735, 29)
        Me.txtIncidentTime.MenuManager = Me.RibbonControl1
        Me.txtIncidentTime.Name = "txtIncidentTime"
        Me.txtIncidentTime.Properties.ReadOnly = True
        Me.txtIncidentTime.Size = New System.Drawing.Size(110, 20)
        Me.txtIncidentTime.TabIndex = 5
        '
        'lblIncidentTime
        '
        Me.lblIncidentTime.Location = New System.Drawing.Point(632, 34)
        Me.lblIncidentTime.Name = "lblIncidentTime"
        Me.lblIncidentTime.Size = New System.Drawing.Size(77, 13)
        Me.lblIncidentTime.TabIndex = 4
        Me.lblIncidentTime.Text = "Time of Incident"
        '
        'txtIncidentDate
        '
        Me.txtIncidentDate.Location = New System.Drawing.Point(498, 29)
        Me.txtIncidentDate.MenuManager = Me.RibbonControl1
        Me.txtIncidentDate.Name = "txtIncidentDate"
        Me.txtIncidentDate.Properties.ReadOnly = True
        Me.txtIncidentDate.Size = New System.Drawing.Size(110, 20)
        Me.txtIncidentDate.TabIndex = 3
        '
        'lblIncidentDate
        '
        Me.lblIncidentDate.Location = New System.Drawing.Point(400, 32)
        Me.lblIncidentDate.Name = "lblIncidentDate"
        Me.lblIncidentDate.Size = New System.Drawing.Size(78, 13)
        Me.lblIncidentDate.TabIndex = 2
        Me.lblIncidentDate.Text = "Date of Incident"
        '
        'txtEmployeeName
        '
        Me.txtEmployeeName.Location = New System.Drawing.Point(137, 29)
        Me.txtEmployeeName.MenuManager = Me.RibbonControl1
        Me.txtEmployeeName.Name = "txtEmployeeName"
        Me.txtEmployeeName.Properties.ReadOnly = True
        Me.txtEmployeeName.Size = New System.Drawing.Size(238, 20)
        Me.txtEmployeeName.TabIndex = 1
        '
        'bnlAssociate
        '
        Me.bnlAssociate.Location = New System.Drawing.Point(34, 32)
        Me.bnlAssociate.Name = "bnlAssociate"
        Me.bnlAssociate.Size = New System.Drawing.Size(91, 13)
        Me.bnlAssociate.TabIndex = 0
        Me.bnlAssociate.Text = "Associate Involved"
        '
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(33, 237)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedTabPage = Me.tabFacts
        Me.TabControl.Size = New System.Drawing.Size(911, 378)
        Me.TabControl.TabIndex = 3
        Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabFacts, Me.tabCauses, Me.tabPrevention})
        '
        'tabFacts
        '
        Me.tabFacts.Controls.Add(Me.groupJobSteps)
        Me.tabFacts.Name = "tabFacts"
        Me.tabFacts.Size = New System.Drawing.Size(905, 350)
        Me.tabFacts.Text = "Facts - Job Steps"
        '
        'groupJobSteps
        '
        Me.groupJobSteps.Controls.Add(Me.btnEditJobSteps)
        Me.groupJobSteps.Controls.Add(Me.txtJobSteps)
        Me.groupJobSteps.Controls.Add(Me.lblJobSteps)
        Me.groupJobSteps.Location = New System.Drawing.Point(35, 29)
        Me.groupJobSteps.Name = "groupJobSteps"
        Me.groupJobSteps.Size = New System.Drawing.Size(808, 294)
        Me.groupJobSteps.TabIndex = 0
        Me.groupJobSteps.Text = "Job Steps"
        '
        'btnEditJobSteps
        '
        Me.btnEditJobSteps.Location = New System.Drawing.Point(689, 27)
        Me.btnEditJobSteps.Name = "btnEditJobSteps"
        Me.btnEditJobSteps.Size = New System.Drawing.Size(75, 23)
        Me.btnEditJobSteps.TabIndex = 2
        Me.btnEditJobSteps.Text = "Edit"
        '
        'txtJobSteps
        '
        Me.txtJobSteps.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssociate, "JobSteps", True))
        Me.txtJobSteps.Location = New System.Drawing.Point(39, 56)
        Me.txtJobSteps.MenuManager = Me.RibbonControl1
        Me.txtJobSteps.Name = "txtJobSteps"
        Me.txtJobSteps.Size = New System.Drawing.Size(725, 215)
        Me.txtJobSteps.TabIndex = 1
        Me.txtJobSteps.UseOptimizedRendering = True
        '
        'bsAssociate
        '
        Me.bsAssociate.DataMember = "Associate"
        Me.bsAssociate.DataSource = Me.ObmeRelDataSet
        '
        'ObmeRelDataSet
        '
        Me.ObmeRelDataSet.DataSetName = "ObmeRelDataSet"
        Me.ObmeRelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'lblJobSteps
        '
        Me.lblJobSteps.Location = New System.Drawing.Point(39, 27)
        Me.lblJobSteps.Name = "lblJobSteps"
        Me.lblJobSteps.Size = New System.Drawing.Size(348, 13)
        Me.lblJobSteps.TabIndex = 0
        Me.lblJobSteps.Text = "What jobs steps that were being performed when the incident occurred?"
        '
        'tabCauses
        '
        Me.tabCauses.Controls.Add(Me.groupCauses)
        Me.tabCauses.Controls.Add(Me.groupWhatHappened)
        Me.tabCauses.Name = "tabCauses"
        Me.tabCauses.Size = New System.Drawing.Size(905, 350)
        Me.tabCauses.Text = "Causes"
        '
        'groupCauses
        '
        Me.groupCauses.Controls.Add(Me.btnEditCause)
        Me.groupCauses.Controls.Add(Me.txtCause)
        Me.groupCauses.Controls.Add(Me.lblCauses)
        Me.groupCauses.Location = New System.Drawing.Point(55, 179)
        Me.groupCauses.Name = "groupCauses"
        Me.groupCauses.Size = New System.Drawing.Size(813, 152)
        Me.groupCauses.TabIndex = 1
        Me.groupCauses.Text = "What caused the incident"
        '
        'btnEditCause
        '
        Me.btnEditCause.Location = New System.Drawing.Point(714, 22)
        Me.btnEditCause.Name = "btnEditCause"
        Me.btnEditCause.Size = New System.Drawing.Size(75, 18)
        Me.btnEditCause.TabIndex = 4
        Me.btnEditCause.Text = "Edit"
        '
        'txtCause
        '
        Me.txtCause.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssociate, "Cause", True))
        Me.txtCause.Location = New System.Drawing.Point(23, 46)
        Me.txtCause.MenuManager = Me.RibbonControl1
        Me.txtCause.Name = "txtCause"
        Me.txtCause.Size = New System.Drawing.Size(766, 96)
        Me.txtCause.TabIndex = 1
        Me.txtCause.UseOptimizedRendering = True
        '
        'lblCauses
        '
        Me.lblCauses.Location = New System.Drawing.Point(23, 26)
        Me.lblCauses.Name = "lblCauses"
        Me.lblCauses.Size = New System.Drawing.Size(246, 13)
        Me.lblCauses.TabIndex = 0
        Me.lblCauses.Text = "What does the associate think caused the incident?"
        '
        'groupWhatHappened
        '
        Me.groupWhatHappened.Controls.Add(Me.btnEditWhatHappened)
        Me.groupWhatHappened.Controls.Add(Me.txtWhatHappened)
        Me.groupWhatHappened.Controls.Add(Me.lblWhatHappened)
        Me.groupWhatHappened.Location = New System.Drawing.Point(55, 18)
        Me.groupWhatHappened.Name = "groupWhatHappened"
        Me.groupWhatHappened.Size = New System.Drawing.Size(813, 155)
        Me.groupWhatHappened.TabIndex = 0
        Me.groupWhatHappened.Text = "What happened"
        '
        'btnEditWhatHappened
        '
        Me.btnEditWhatHappened.Location = New System.Drawing.Point(714, 24)
        Me.btnEditWhatHappened.Name = "btnEditWhatHappened"
        Me.btnEditWhatHappened.Size = New System.Drawing.Size(75, 18)
        Me.btnEditWhatHappened.TabIndex = 3
        Me.btnEditWhatHappened.Text = "Edit"
        '
        'txtWhatHappened
        '
        Me.txtWhatHappened.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssociate, "WhatHappened", True))
        Me.txtWhatHappened.Location = New System.Drawing.Point(23, 46)
        Me.txtWhatHappened.MenuManager = Me.RibbonControl1
        Me.txtWhatHappened.Name = "txtWhatHappened"
        Me.txtWhatHappened.Size = New System.Drawing.Size(766, 96)
        Me.txtWhatHappened.TabIndex = 1
        Me.txtWhatHappened.UseOptimizedRendering = True
        '
        'lblWhatHappened
        '
        Me.lblWhatHappened.Location = New System.Drawing.Point(23, 26)
        Me.lblWhatHappened.Name = "lblWhatHappened"
        Me.lblWhatHappened.Size = New System.Drawing.Size(268, 13)
        Me.lblWhatHappened.TabIndex = 0
        Me.lblWhatHappened.Text = "In the associate's own words, describe what happened."
        '
        'tabPrevention
        '
        Me.tabPrevention.Controls.Add(Me.groupAssociate)
        Me.tabPrevention.Controls.Add(Me.groupPrevention)
        Me.tabPrevention.Name = "tabPrevention"
        Me.tabPrevention.Size = New System.Drawing.Size(905, 350)
        Me.tabPrevention.Text = "Prevention - Associate"
        '
        'groupAssociate
        '
        Me.groupAssociate.Controls.Add(Me.dateIncident)
        Me.groupAssociate.Controls.Add(Me.lblDate)
        Me.groupAssociate.Controls.Add(Me.btbSelectEmployee)
        Me.groupAssociate.Controls.Add(Me.txtAssociateName)
        Me.groupAssociate.Controls.Add(Me.lblName)
        Me.groupAssociate.Location = New System.Drawing.Point(48, 234)
        Me.groupAssociate.Name = "groupAssociate"
        Me.groupAssociate.Size = New System.Drawing.Size(809, 90)
        Me.groupAssociate.TabIndex = 2
        Me.groupAssociate.Text = "Associate"
        '
        'dateIncident
        '
        Me.dateIncident.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsAssociate, "RecDate", True))
        Me.dateIncident.EditValue = Nothing
        Me.dateIncident.Location = New System.Drawing.Point(583, 45)
        Me.dateIncident.MenuManager = Me.RibbonControl1
        Me.dateIncident.Name = "dateIncident"
        Me.dateIncident.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateIncident.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateIncident.Size = New System.Drawing.Size(110, 20)
        Me.dateIncident.TabIndex = 4
        '
        'lblDate
        '
        Me.lblDate.Location = New System.Drawing.Point(505, 45)
        Me.lblDate.Name = "lblDate"
        Me.lblDate.Size = New System.Drawing.Size(27, 13)
        Me.lblDate.TabIndex = 3
        Me.lblDate.Text = "Date:"
        '
        'btbSelectEmployee
        '
        Me.btbSelectEmployee.Location = New System.Drawing.Point(384, 45)
        Me.btbSelectEmployee.Name = "btbSelectEmployee"
        Me.btbSelectEmployee.Size = New System.Drawing.Size(75, 17)
        Me.btbSelectEmployee.TabIndex = 2
        Me.btbSelectEmployee.Text = "Select"
        '
        'txtAssociateName
        '
        Me.txtAssociateName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssociate, "Sign", True))
        Me.txtAssociateName.Location = New System.Drawing.Point(166, 42)
        Me.txtAssociateName.MenuManager = Me.RibbonControl1
        Me.txtAssociateName.Name = "txtAssociateName"
        Me.txtAssociateName.Size = New System.Drawing.Size(194, 20)
        Me.txtAssociateName.TabIndex = 1
        '
        'lblName
        '
        Me.lblName.Location = New System.Drawing.Point(44, 45)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(87, 13)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Associate's Name:"
        '
        'groupPrevention
        '
        Me.groupPrevention.Controls.Add(Me.btnEditPrevention)
        Me.groupPrevention.Controls.Add(Me.txtPrevention)
        Me.groupPrevention.Controls.Add(Me.lblPrevention)
        Me.groupPrevention.Location = New System.Drawing.Point(44, 35)
        Me.groupPrevention.Name = "groupPrevention"
        Me.groupPrevention.Size = New System.Drawing.Size(813, 179)
        Me.groupPrevention.TabIndex = 1
        Me.groupPrevention.Text = "Prevention"
        '
        'btnEditPrevention
        '
        Me.btnEditPrevention.Location = New System.Drawing.Point(714, 24)
        Me.btnEditPrevention.Name = "btnEditPrevention"
        Me.btnEditPrevention.Size = New System.Drawing.Size(75, 18)
        Me.btnEditPrevention.TabIndex = 5
        Me.btnEditPrevention.Text = "Edit"
        '
        'txtPrevention
        '
        Me.txtPrevention.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsAssociate, "Prevention", True))
        Me.txtPrevention.Location = New System.Drawing.Point(23, 46)
        Me.txtPrevention.MenuManager = Me.RibbonControl1
        Me.txtPrevention.Name = "txtPrevention"
        Me.txtPrevention.Size = New System.Drawing.Size(766, 113)
        Me.txtPrevention.TabIndex = 1
        Me.txtPrevention.UseOptimizedRendering = True
        '
        'lblPrevention
        '
        Me.lblPrevention.Location = New System.Drawing.Point(23, 26)
        Me.lblPrevention.Name = "lblPrevention"
        Me.lblPrevention.Size = New System.Drawing.Size(384, 13)
        Me.lblPrevention.TabIndex = 0
        Me.lblPrevention.Text = "What does the associate think the company can do to prevent similar incidents? "
        '
        'taAssociate
        '
        Me.taAssociate.ClearBeforeFill = True
        '
        'ucAssociate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.groupDetails)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "ucAssociate"
        Me.Size = New System.Drawing.Size(1000, 660)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupDetails.ResumeLayout(False)
        Me.groupDetails.PerformLayout()
        CType(Me.txtIncidentTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncidentDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmployeeName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.tabFacts.ResumeLayout(False)
        CType(Me.groupJobSteps, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupJobSteps.ResumeLayout(False)
        Me.groupJobSteps.PerformLayout()
        CType(Me.txtJobSteps.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsAssociate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabCauses.ResumeLayout(False)
        CType(Me.groupCauses, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupCauses.ResumeLayout(False)
        Me.groupCauses.PerformLayout()
        CType(Me.txtCause.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupWhatHappened, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupWhatHappened.ResumeLayout(False)
        Me.groupWhatHappened.PerformLayout()
        CType(Me.txtWhatHappened.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabPrevention.ResumeLayout(False)
        CType(Me.groupAssociate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupAssociate.ResumeLayout(False)
        Me.groupAssociate.PerformLayout()
        CType(Me.dateIncident.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateIncident.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtAssociateName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupPrevention, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupPrevention.ResumeLayout(False)
        Me.groupPrevention.PerformLayout()
        CType(Me.txtPrevention.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rgRecords As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents largeImages As System.Windows.Forms.ImageList
    Friend WithEvents smallImages As System.Windows.Forms.ImageList

    Friend WithEvents rbDBMoveFirst As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMovePrevious As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMoveNext As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMoveLast As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBAddNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBSaveChanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBCancelChanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbAddRecord As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbSaveRecord As DevExpress.XtraBars.BarButtonItem

    Friend WithEvents rbPreview As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgPrint As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgExit As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents groupDetails As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtIncidentTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblIncidentTime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtIncidentDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblIncidentDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEmployeeName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents bnlAssociate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabFacts As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabCauses As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents groupJobSteps As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtJobSteps As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblJobSteps As DevExpress.XtraEditors.LabelControl
    Friend WithEvents groupCauses As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtCause As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblCauses As DevExpress.XtraEditors.LabelControl
    Friend WithEvents groupWhatHappened As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtWhatHappened As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblWhatHappened As DevExpress.XtraEditors.LabelControl
    Friend WithEvents tabPrevention As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents groupAssociate As DevExpress.XtraEditors.GroupControl
    Friend WithEvents dateIncident As DevExpress.XtraEditors.DateEdit
    Friend WithEvents lblDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btbSelectEmployee As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtAssociateName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblName As DevExpress.XtraEditors.LabelControl
    Friend WithEvents groupPrevention As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtPrevention As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents lblPrevention As DevExpress.XtraEditors.LabelControl
    Friend WithEvents btnEditJobSteps As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents bsAssociate As System.Windows.Forms.BindingSource
    Friend WithEvents ObmeRelDataSet As BellaVel.ObmeRelDataSet
    Friend WithEvents btnEditCause As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEditWhatHappened As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEditPrevention As DevExpress.XtraEditors.SimpleButton

    Friend WithEvents taAssociate As BellaVel.ObmeRelDataSetTableAdapters.AssociateTableAdapter
    Friend WithEvents lblRecordxOFx As DevExpress.XtraBars.BarStaticItem

End Class
