<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucWitness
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucWitness))
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl
        Me.smallImages = New System.Windows.Forms.ImageList
        Me.rbDBMoveFirst = New DevExpress.XtraBars.BarButtonItem
        Me.rbDBMovePrevious = New DevExpress.XtraBars.BarButtonItem
        Me.rbDBMoveNext = New DevExpress.XtraBars.BarButtonItem
        Me.rbDBMoveLast = New DevExpress.XtraBars.BarButtonItem
        Me.rbDBAddNew = New DevExpress.XtraBars.BarButtonItem
        Me.rbDBDelete = New DevExpress.XtraBars.BarButtonItem
        Me.rbDBSaveChanges = New DevExpress.XtraBars.BarButtonItem
        Me.rbDBCancelChanges = New DevExpress.XtraBars.BarButtonItem
        Me.rbAddNew = New DevExpress.XtraBars.BarButtonItem
        Me.rbSaveChanges = New DevExpress.XtraBars.BarButtonItem
        Me.rbPrintPreview = New DevExpress.XtraBars.BarButtonItem
        Me.rbExit = New DevExpress.XtraBars.BarButtonItem
        Me.lblRecordxOFx = New DevExpress.XtraBars.BarStaticItem
        Me.largeImages = New System.Windows.Forms.ImageList
        Me.rgHome = New DevExpress.XtraBars.Ribbon.RibbonPage
        Me.rgRecords = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.rgPrint = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.rgExit = New DevExpress.XtraBars.Ribbon.RibbonPageGroup
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar
        Me.TabControl = New DevExpress.XtraTab.XtraTabControl
        Me.tabDescription = New DevExpress.XtraTab.XtraTabPage
        Me.groupInjuries = New DevExpress.XtraEditors.GroupControl
        Me.btnEditInjuries = New DevExpress.XtraEditors.SimpleButton
        Me.txtInjuries = New DevExpress.XtraEditors.MemoEdit
        Me.bsWitness = New System.Windows.Forms.BindingSource
        Me.ObmeRelDataSet = New BellaVel.ObmeRelDataSet
        Me.groupProperty = New DevExpress.XtraEditors.GroupControl
        Me.btnEditProperty = New DevExpress.XtraEditors.SimpleButton
        Me.txtProperty = New DevExpress.XtraEditors.MemoEdit
        Me.cboIncidentType = New DevExpress.XtraEditors.ComboBoxEdit
        Me.lblPertainsto = New DevExpress.XtraEditors.LabelControl
        Me.tabWhatHappened = New DevExpress.XtraTab.XtraTabPage
        Me.cboContinuedWorking = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl
        Me.btnEditComplain = New DevExpress.XtraEditors.SimpleButton
        Me.txtComplain = New DevExpress.XtraEditors.MemoEdit
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl
        Me.cboWasTold = New DevExpress.XtraEditors.ComboBoxEdit
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl
        Me.btnEditWhatTold = New DevExpress.XtraEditors.SimpleButton
        Me.txtWhatTold = New DevExpress.XtraEditors.MemoEdit
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl
        Me.btnWhatHappened = New DevExpress.XtraEditors.SimpleButton
        Me.txtWhatHappened = New DevExpress.XtraEditors.MemoEdit
        Me.tabWitness = New DevExpress.XtraTab.XtraTabPage
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl
        Me.btnSelectWitness = New DevExpress.XtraEditors.SimpleButton
        Me.txtWitnessReference = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl
        Me.txtWitnessJob = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl
        Me.dateWitness = New DevExpress.XtraEditors.DateEdit
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl
        Me.txtWitnessName = New DevExpress.XtraEditors.TextEdit
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl
        Me.cboReportedRight = New DevExpress.XtraEditors.ComboBoxEdit
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl
        Me.GroupControl4 = New DevExpress.XtraEditors.GroupControl
        Me.btnEditObject = New DevExpress.XtraEditors.SimpleButton
        Me.txtObject = New DevExpress.XtraEditors.MemoEdit
        Me.groupDetails = New DevExpress.XtraEditors.GroupControl
        Me.txtIncidentTime = New DevExpress.XtraEditors.TextEdit
        Me.lblIncidentTime = New DevExpress.XtraEditors.LabelControl
        Me.txtIncidentDate = New DevExpress.XtraEditors.TextEdit
        Me.lblIncidentDate = New DevExpress.XtraEditors.LabelControl
        Me.txtEmployeeName = New DevExpress.XtraEditors.TextEdit
        Me.bnlAssociate = New DevExpress.XtraEditors.LabelControl
        Me.taWitness = New BellaVel.ObmeRelDataSetTableAdapters.WitnessTableAdapter
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.tabDescription.SuspendLayout()
        CType(Me.groupInjuries, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupInjuries.SuspendLayout()
        CType(Me.txtInjuries.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsWitness, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupProperty, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupProperty.SuspendLayout()
        CType(Me.txtProperty.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboIncidentType.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabWhatHappened.SuspendLayout()
        CType(Me.cboContinuedWorking.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.txtComplain.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboWasTold.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.txtWhatTold.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.txtWhatHappened.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabWitness.SuspendLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.txtWitnessReference.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWitnessJob.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateWitness.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dateWitness.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtWitnessName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboReportedRight.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl4.SuspendLayout()
        CType(Me.txtObject.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.groupDetails, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.groupDetails.SuspendLayout()
        CType(Me.txtIncidentTime.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtIncidentDate.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtEmployeeName.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ApplicationButtonText = Nothing
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.smallImages
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.rbDBMoveFirst, Me.rbDBMovePrevious, Me.rbDBMoveNext, Me.rbDBMoveLast, Me.rbDBAddNew, Me.rbDBDelete, Me.rbDBSaveChanges, Me.rbDBCancelChanges, Me.rbAddNew, Me.rbSaveChanges, Me.rbPrintPreview, Me.rbExit, Me.lblRecordxOFx})
        Me.RibbonControl1.LargeImages = Me.largeImages
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 14
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.rgHome})
        Me.RibbonControl1.Size = New System.Drawing.Size(1000, 140)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveFirst)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMovePrevious)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveNext)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBMoveLast)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBAddNew, True)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBDelete)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBSaveChanges, True)
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbDBCancelChanges)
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
        'rbAddNew
        '
        Me.rbAddNew.Caption = "Add New"
        Me.rbAddNew.Id = 9
        Me.rbAddNew.LargeImageIndex = 2
        Me.rbAddNew.Name = "rbAddNew"
        '
        'rbSaveChanges
        '
        Me.rbSaveChanges.Caption = "Save Changes"
        Me.rbSaveChanges.Id = 10
        Me.rbSaveChanges.LargeImageIndex = 3
        Me.rbSaveChanges.Name = "rbSaveChanges"
        '
        'rbPrintPreview
        '
        Me.rbPrintPreview.Caption = "Print Preview"
        Me.rbPrintPreview.Id = 11
        Me.rbPrintPreview.LargeImageIndex = 1
        Me.rbPrintPreview.Name = "rbPrintPreview"
        '
        'rbExit
        '
        Me.rbExit.Caption = "Close"
        Me.rbExit.Id = 12
        Me.rbExit.LargeImageIndex = 0
        Me.rbExit.Name = "rbExit"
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
        Me.largeImages.Images.SetKeyName(0, "CloseHeaderAndFooter_32x32h.png")
        Me.largeImages.Images.SetKeyName(1, "Preview_32x32h.png")
        Me.largeImages.Images.SetKeyName(2, "Witness_Add_32h.png")
        Me.largeImages.Images.SetKeyName(3, "Witness_Save_32h.png")
        '
        'rgHome
        '
        Me.rgHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgRecords, Me.rgPrint, Me.rgExit})
        Me.rgHome.Name = "rgHome"
        Me.rgHome.Text = "Witnesses"
        '
        'rgRecords
        '
        Me.rgRecords.ItemLinks.Add(Me.rbAddNew)
        Me.rgRecords.ItemLinks.Add(Me.rbSaveChanges)
        Me.rgRecords.Name = "rgRecords"
        Me.rgRecords.ShowCaptionButton = False
        Me.rgRecords.Text = "Records"
        '
        'rgPrint
        '
        Me.rgPrint.ItemLinks.Add(Me.rbPrintPreview)
        Me.rgPrint.Name = "rgPrint"
        Me.rgPrint.ShowCaptionButton = False
        Me.rgPrint.Text = "Print"
        '
        'rgExit
        '
        Me.rgExit.ItemLinks.Add(Me.rbExit)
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
        'TabControl
        '
        Me.TabControl.Location = New System.Drawing.Point(39, 229)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedTabPage = Me.tabDescription
        Me.TabControl.Size = New System.Drawing.Size(911, 385)
        Me.TabControl.TabIndex = 2
        Me.TabControl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.tabDescription, Me.tabWhatHappened, Me.tabWitness})
        '
        'tabDescription
        '
        Me.tabDescription.Controls.Add(Me.groupInjuries)
        Me.tabDescription.Controls.Add(Me.groupProperty)
        Me.tabDescription.Controls.Add(Me.cboIncidentType)
        Me.tabDescription.Controls.Add(Me.lblPertainsto)
        Me.tabDescription.Name = "tabDescription"
        Me.tabDescription.Size = New System.Drawing.Size(905, 357)
        Me.tabDescription.Text = "Description"
        '
        'groupInjuries
        '
        Me.groupInjuries.Controls.Add(Me.btnEditInjuries)
        Me.groupInjuries.Controls.Add(Me.txtInjuries)
        Me.groupInjuries.Location = New System.Drawing.Point(46, 186)
        Me.groupInjuries.Name = "groupInjuries"
        Me.groupInjuries.Size = New System.Drawing.Size(813, 139)
        Me.groupInjuries.TabIndex = 3
        Me.groupInjuries.Text = "State the nature of injuries, being specific about body parts effected."
        '
        'btnEditInjuries
        '
        Me.btnEditInjuries.Location = New System.Drawing.Point(763, 37)
        Me.btnEditInjuries.Name = "btnEditInjuries"
        Me.btnEditInjuries.Size = New System.Drawing.Size(35, 23)
        Me.btnEditInjuries.TabIndex = 2
        Me.btnEditInjuries.Text = "Edit"
        '
        'txtInjuries
        '
        Me.txtInjuries.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsWitness, "Injuries", True))
        Me.txtInjuries.Location = New System.Drawing.Point(20, 35)
        Me.txtInjuries.MenuManager = Me.RibbonControl1
        Me.txtInjuries.Name = "txtInjuries"
        Me.txtInjuries.Size = New System.Drawing.Size(735, 90)
        Me.txtInjuries.TabIndex = 0
        Me.txtInjuries.UseOptimizedRendering = True
        '
        'bsWitness
        '
        Me.bsWitness.DataMember = "Witness"
        Me.bsWitness.DataSource = Me.ObmeRelDataSet
        '
        'ObmeRelDataSet
        '
        Me.ObmeRelDataSet.DataSetName = "ObmeRelDataSet"
        Me.ObmeRelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'groupProperty
        '
        Me.groupProperty.Controls.Add(Me.btnEditProperty)
        Me.groupProperty.Controls.Add(Me.txtProperty)
        Me.groupProperty.Location = New System.Drawing.Point(46, 53)
        Me.groupProperty.Name = "groupProperty"
        Me.groupProperty.Size = New System.Drawing.Size(813, 126)
        Me.groupProperty.TabIndex = 2
        Me.groupProperty.Text = "Description of Property"
        '
        'btnEditProperty
        '
        Me.btnEditProperty.Location = New System.Drawing.Point(763, 33)
        Me.btnEditProperty.Name = "btnEditProperty"
        Me.btnEditProperty.Size = New System.Drawing.Size(35, 23)
        Me.btnEditProperty.TabIndex = 1
        Me.btnEditProperty.Text = "Edit"
        '
        'txtProperty
        '
        Me.txtProperty.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsWitness, "Property", True))
        Me.txtProperty.Location = New System.Drawing.Point(20, 31)
        Me.txtProperty.MenuManager = Me.RibbonControl1
        Me.txtProperty.Name = "txtProperty"
        Me.txtProperty.Size = New System.Drawing.Size(735, 86)
        Me.txtProperty.TabIndex = 0
        Me.txtProperty.UseOptimizedRendering = True
        '
        'cboIncidentType
        '
        Me.cboIncidentType.EditValue = "Personal Injury"
        Me.cboIncidentType.Location = New System.Drawing.Point(221, 20)
        Me.cboIncidentType.MenuManager = Me.RibbonControl1
        Me.cboIncidentType.Name = "cboIncidentType"
        Me.cboIncidentType.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboIncidentType.Properties.Items.AddRange(New Object() {"Personal Injury", "Property Damage"})
        Me.cboIncidentType.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboIncidentType.Size = New System.Drawing.Size(153, 20)
        Me.cboIncidentType.TabIndex = 1
        '
        'lblPertainsto
        '
        Me.lblPertainsto.Location = New System.Drawing.Point(46, 20)
        Me.lblPertainsto.Name = "lblPertainsto"
        Me.lblPertainsto.Size = New System.Drawing.Size(111, 13)
        Me.lblPertainsto.TabIndex = 0
        Me.lblPertainsto.Text = "This report pertains to:"
        '
        'tabWhatHappened
        '
        Me.tabWhatHappened.Controls.Add(Me.cboContinuedWorking)
        Me.tabWhatHappened.Controls.Add(Me.GroupControl3)
        Me.tabWhatHappened.Controls.Add(Me.LabelControl2)
        Me.tabWhatHappened.Controls.Add(Me.cboWasTold)
        Me.tabWhatHappened.Controls.Add(Me.GroupControl2)
        Me.tabWhatHappened.Controls.Add(Me.LabelControl1)
        Me.tabWhatHappened.Controls.Add(Me.GroupControl1)
        Me.tabWhatHappened.Name = "tabWhatHappened"
        Me.tabWhatHappened.Size = New System.Drawing.Size(905, 357)
        Me.tabWhatHappened.Text = "What Happened"
        '
        'cboContinuedWorking
        '
        Me.cboContinuedWorking.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsWitness, "ContinuedWorking", True))
        Me.cboContinuedWorking.EditValue = "Continued Working"
        Me.cboContinuedWorking.Location = New System.Drawing.Point(334, 229)
        Me.cboContinuedWorking.MenuManager = Me.RibbonControl1
        Me.cboContinuedWorking.Name = "cboContinuedWorking"
        Me.cboContinuedWorking.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboContinuedWorking.Properties.Items.AddRange(New Object() {"Continued Working", "Did Not Continue"})
        Me.cboContinuedWorking.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboContinuedWorking.Size = New System.Drawing.Size(143, 20)
        Me.cboContinuedWorking.TabIndex = 6
        '
        'GroupControl3
        '
        Me.GroupControl3.Controls.Add(Me.btnEditComplain)
        Me.GroupControl3.Controls.Add(Me.txtComplain)
        Me.GroupControl3.Location = New System.Drawing.Point(22, 255)
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.Size = New System.Drawing.Size(853, 91)
        Me.GroupControl3.TabIndex = 5
        Me.GroupControl3.Text = "Did the injuried complain of any physical condition in the present of the witness" & _
            "?"
        '
        'btnEditComplain
        '
        Me.btnEditComplain.Location = New System.Drawing.Point(800, 27)
        Me.btnEditComplain.Name = "btnEditComplain"
        Me.btnEditComplain.Size = New System.Drawing.Size(35, 23)
        Me.btnEditComplain.TabIndex = 2
        Me.btnEditComplain.Text = "Edit"
        '
        'txtComplain
        '
        Me.txtComplain.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsWitness, "Complain", True))
        Me.txtComplain.Location = New System.Drawing.Point(11, 25)
        Me.txtComplain.MenuManager = Me.RibbonControl1
        Me.txtComplain.Name = "txtComplain"
        Me.txtComplain.Size = New System.Drawing.Size(780, 59)
        Me.txtComplain.TabIndex = 1
        Me.txtComplain.UseOptimizedRendering = True
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(33, 229)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Size = New System.Drawing.Size(275, 13)
        Me.LabelControl2.TabIndex = 4
        Me.LabelControl2.Text = "Did the associate quit work at once or continued to work?"
        '
        'cboWasTold
        '
        Me.cboWasTold.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsWitness, "SeenIncident", True))
        Me.cboWasTold.EditValue = "Was Told"
        Me.cboWasTold.Location = New System.Drawing.Point(334, 109)
        Me.cboWasTold.MenuManager = Me.RibbonControl1
        Me.cboWasTold.Name = "cboWasTold"
        Me.cboWasTold.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboWasTold.Properties.Items.AddRange(New Object() {"Was Told", "Seen It Happen"})
        Me.cboWasTold.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboWasTold.Size = New System.Drawing.Size(143, 20)
        Me.cboWasTold.TabIndex = 3
        '
        'GroupControl2
        '
        Me.GroupControl2.Controls.Add(Me.btnEditWhatTold)
        Me.GroupControl2.Controls.Add(Me.txtWhatTold)
        Me.GroupControl2.Location = New System.Drawing.Point(22, 135)
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Size = New System.Drawing.Size(853, 91)
        Me.GroupControl2.TabIndex = 2
        Me.GroupControl2.Text = "If not an eye witness, when and where was told about the incident"
        '
        'btnEditWhatTold
        '
        Me.btnEditWhatTold.Location = New System.Drawing.Point(800, 29)
        Me.btnEditWhatTold.Name = "btnEditWhatTold"
        Me.btnEditWhatTold.Size = New System.Drawing.Size(35, 23)
        Me.btnEditWhatTold.TabIndex = 2
        Me.btnEditWhatTold.Text = "Edit"
        '
        'txtWhatTold
        '
        Me.txtWhatTold.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsWitness, "WhatTold", True))
        Me.txtWhatTold.Location = New System.Drawing.Point(11, 27)
        Me.txtWhatTold.MenuManager = Me.RibbonControl1
        Me.txtWhatTold.Name = "txtWhatTold"
        Me.txtWhatTold.Size = New System.Drawing.Size(780, 59)
        Me.txtWhatTold.TabIndex = 1
        Me.txtWhatTold.UseOptimizedRendering = True
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(33, 109)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Size = New System.Drawing.Size(273, 13)
        Me.LabelControl1.TabIndex = 1
        Me.LabelControl1.Text = "Was the witness told this information, or seen it happen?"
        '
        'GroupControl1
        '
        Me.GroupControl1.Controls.Add(Me.btnWhatHappened)
        Me.GroupControl1.Controls.Add(Me.txtWhatHappened)
        Me.GroupControl1.Location = New System.Drawing.Point(22, 13)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(853, 90)
        Me.GroupControl1.TabIndex = 0
        Me.GroupControl1.Text = "In witness own words, what took place"
        '
        'btnWhatHappened
        '
        Me.btnWhatHappened.Location = New System.Drawing.Point(800, 28)
        Me.btnWhatHappened.Name = "btnWhatHappened"
        Me.btnWhatHappened.Size = New System.Drawing.Size(35, 23)
        Me.btnWhatHappened.TabIndex = 2
        Me.btnWhatHappened.Text = "Edit"
        '
        'txtWhatHappened
        '
        Me.txtWhatHappened.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsWitness, "WhatHappened", True))
        Me.txtWhatHappened.Location = New System.Drawing.Point(11, 26)
        Me.txtWhatHappened.MenuManager = Me.RibbonControl1
        Me.txtWhatHappened.Name = "txtWhatHappened"
        Me.txtWhatHappened.Size = New System.Drawing.Size(780, 59)
        Me.txtWhatHappened.TabIndex = 0
        Me.txtWhatHappened.UseOptimizedRendering = True
        '
        'tabWitness
        '
        Me.tabWitness.Controls.Add(Me.GroupControl5)
        Me.tabWitness.Controls.Add(Me.cboReportedRight)
        Me.tabWitness.Controls.Add(Me.LabelControl3)
        Me.tabWitness.Controls.Add(Me.GroupControl4)
        Me.tabWitness.Name = "tabWitness"
        Me.tabWitness.Size = New System.Drawing.Size(905, 357)
        Me.tabWitness.Text = "Witness"
        '
        'GroupControl5
        '
        Me.GroupControl5.Controls.Add(Me.btnSelectWitness)
        Me.GroupControl5.Controls.Add(Me.txtWitnessReference)
        Me.GroupControl5.Controls.Add(Me.LabelControl7)
        Me.GroupControl5.Controls.Add(Me.txtWitnessJob)
        Me.GroupControl5.Controls.Add(Me.LabelControl6)
        Me.GroupControl5.Controls.Add(Me.dateWitness)
        Me.GroupControl5.Controls.Add(Me.LabelControl5)
        Me.GroupControl5.Controls.Add(Me.txtWitnessName)
        Me.GroupControl5.Controls.Add(Me.LabelControl4)
        Me.GroupControl5.Location = New System.Drawing.Point(24, 169)
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.Size = New System.Drawing.Size(844, 139)
        Me.GroupControl5.TabIndex = 3
        Me.GroupControl5.Text = "Witness Information"
        '
        'btnSelectWitness
        '
        Me.btnSelectWitness.Location = New System.Drawing.Point(731, 102)
        Me.btnSelectWitness.Name = "btnSelectWitness"
        Me.btnSelectWitness.Size = New System.Drawing.Size(75, 18)
        Me.btnSelectWitness.TabIndex = 8
        Me.btnSelectWitness.Text = "Select"
        '
        'txtWitnessReference
        '
        Me.txtWitnessReference.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsWitness, "WitnessRef", True))
        Me.txtWitnessReference.Location = New System.Drawing.Point(644, 76)
        Me.txtWitnessReference.MenuManager = Me.RibbonControl1
        Me.txtWitnessReference.Name = "txtWitnessReference"
        Me.txtWitnessReference.Size = New System.Drawing.Size(162, 20)
        Me.txtWitnessReference.TabIndex = 7
        '
        'LabelControl7
        '
        Me.LabelControl7.Location = New System.Drawing.Point(491, 79)
        Me.LabelControl7.Name = "LabelControl7"
        Me.LabelControl7.Size = New System.Drawing.Size(57, 13)
        Me.LabelControl7.TabIndex = 6
        Me.LabelControl7.Text = "Reference: "
        '
        'txtWitnessJob
        '
        Me.txtWitnessJob.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsWitness, "WitnessJob", True))
        Me.txtWitnessJob.Location = New System.Drawing.Point(158, 76)
        Me.txtWitnessJob.MenuManager = Me.RibbonControl1
        Me.txtWitnessJob.Name = "txtWitnessJob"
        Me.txtWitnessJob.Size = New System.Drawing.Size(192, 20)
        Me.txtWitnessJob.TabIndex = 5
        '
        'LabelControl6
        '
        Me.LabelControl6.Location = New System.Drawing.Point(21, 79)
        Me.LabelControl6.Name = "LabelControl6"
        Me.LabelControl6.Size = New System.Drawing.Size(47, 13)
        Me.LabelControl6.TabIndex = 4
        Me.LabelControl6.Text = "Job Title: "
        '
        'dateWitness
        '
        Me.dateWitness.DataBindings.Add(New System.Windows.Forms.Binding("EditValue", Me.bsWitness, "RecDate", True))
        Me.dateWitness.EditValue = Nothing
        Me.dateWitness.Location = New System.Drawing.Point(644, 36)
        Me.dateWitness.MenuManager = Me.RibbonControl1
        Me.dateWitness.Name = "dateWitness"
        Me.dateWitness.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.dateWitness.Properties.CalendarTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.dateWitness.Size = New System.Drawing.Size(117, 20)
        Me.dateWitness.TabIndex = 3
        '
        'LabelControl5
        '
        Me.LabelControl5.Location = New System.Drawing.Point(491, 39)
        Me.LabelControl5.Name = "LabelControl5"
        Me.LabelControl5.Size = New System.Drawing.Size(23, 13)
        Me.LabelControl5.TabIndex = 2
        Me.LabelControl5.Text = "Date"
        '
        'txtWitnessName
        '
        Me.txtWitnessName.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsWitness, "WitnessName", True))
        Me.txtWitnessName.Location = New System.Drawing.Point(158, 36)
        Me.txtWitnessName.MenuManager = Me.RibbonControl1
        Me.txtWitnessName.Name = "txtWitnessName"
        Me.txtWitnessName.Size = New System.Drawing.Size(192, 20)
        Me.txtWitnessName.TabIndex = 1
        '
        'LabelControl4
        '
        Me.LabelControl4.Location = New System.Drawing.Point(21, 39)
        Me.LabelControl4.Name = "LabelControl4"
        Me.LabelControl4.Size = New System.Drawing.Size(75, 13)
        Me.LabelControl4.TabIndex = 0
        Me.LabelControl4.Text = "Witness Name: "
        '
        'cboReportedRight
        '
        Me.cboReportedRight.DataBindings.Add(New System.Windows.Forms.Binding("SelectedIndex", Me.bsWitness, "ReportedRight", True))
        Me.cboReportedRight.EditValue = "Yes"
        Me.cboReportedRight.Location = New System.Drawing.Point(372, 136)
        Me.cboReportedRight.MenuManager = Me.RibbonControl1
        Me.cboReportedRight.Name = "cboReportedRight"
        Me.cboReportedRight.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.cboReportedRight.Properties.Items.AddRange(New Object() {"Yes", "No"})
        Me.cboReportedRight.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        Me.cboReportedRight.Size = New System.Drawing.Size(59, 20)
        Me.cboReportedRight.TabIndex = 2
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(33, 136)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Size = New System.Drawing.Size(304, 13)
        Me.LabelControl3.TabIndex = 1
        Me.LabelControl3.Text = "To the witness knowledge, was the incident property reported?"
        '
        'GroupControl4
        '
        Me.GroupControl4.Controls.Add(Me.btnEditObject)
        Me.GroupControl4.Controls.Add(Me.txtObject)
        Me.GroupControl4.Location = New System.Drawing.Point(24, 20)
        Me.GroupControl4.Name = "GroupControl4"
        Me.GroupControl4.Size = New System.Drawing.Size(844, 100)
        Me.GroupControl4.TabIndex = 0
        Me.GroupControl4.Text = "If any handling of an object was involved either by hands or with tools, describe" & _
            " the object"
        '
        'btnEditObject
        '
        Me.btnEditObject.Location = New System.Drawing.Point(794, 37)
        Me.btnEditObject.Name = "btnEditObject"
        Me.btnEditObject.Size = New System.Drawing.Size(35, 23)
        Me.btnEditObject.TabIndex = 2
        Me.btnEditObject.Text = "Edit"
        '
        'txtObject
        '
        Me.txtObject.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.bsWitness, "ObjectHandled", True))
        Me.txtObject.Location = New System.Drawing.Point(21, 35)
        Me.txtObject.MenuManager = Me.RibbonControl1
        Me.txtObject.Name = "txtObject"
        Me.txtObject.Size = New System.Drawing.Size(767, 47)
        Me.txtObject.TabIndex = 0
        Me.txtObject.UseOptimizedRendering = True
        '
        'groupDetails
        '
        Me.groupDetails.Controls.Add(Me.txtIncidentTime)
        Me.groupDetails.Controls.Add(Me.lblIncidentTime)
        Me.groupDetails.Controls.Add(Me.txtIncidentDate)
        Me.groupDetails.Controls.Add(Me.lblIncidentDate)
        Me.groupDetails.Controls.Add(Me.txtEmployeeName)
        Me.groupDetails.Controls.Add(Me.bnlAssociate)
        Me.groupDetails.Location = New System.Drawing.Point(39, 165)
        Me.groupDetails.Name = "groupDetails"
        Me.groupDetails.Size = New System.Drawing.Size(911, 58)
        Me.groupDetails.TabIndex = 3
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
        'taWitness
        '
        Me.taWitness.ClearBeforeFill = True
        '
        'ucWitness
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.groupDetails)
        Me.Controls.Add(Me.TabControl)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "ucWitness"
        Me.Size = New System.Drawing.Size(1000, 660)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TabControl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl.ResumeLayout(False)
        Me.tabDescription.ResumeLayout(False)
        Me.tabDescription.PerformLayout()
        CType(Me.groupInjuries, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupInjuries.ResumeLayout(False)
        CType(Me.txtInjuries.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsWitness, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupProperty, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupProperty.ResumeLayout(False)
        CType(Me.txtProperty.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboIncidentType.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabWhatHappened.ResumeLayout(False)
        Me.tabWhatHappened.PerformLayout()
        CType(Me.cboContinuedWorking.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        CType(Me.txtComplain.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboWasTold.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.txtWhatTold.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(Me.txtWhatHappened.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabWitness.ResumeLayout(False)
        Me.tabWitness.PerformLayout()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.txtWitnessReference.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWitnessJob.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateWitness.Properties.CalendarTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dateWitness.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtWitnessName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboReportedRight.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl4.ResumeLayout(False)
        CType(Me.txtObject.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.groupDetails, System.ComponentModel.ISupportInitialize).EndInit()
        Me.groupDetails.ResumeLayout(False)
        Me.groupDetails.PerformLayout()
        CType(Me.txtIncidentTime.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtIncidentDate.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtEmployeeName.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rgHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rgRecords As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents smallImages As System.Windows.Forms.ImageList
    Friend WithEvents largeImages As System.Windows.Forms.ImageList
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents rbDBMoveFirst As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMovePrevious As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMoveNext As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMoveLast As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBAddNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBSaveChanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBCancelChanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbAddNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbSaveChanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPrintPreview As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbExit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgPrint As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgExit As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabDescription As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabWhatHappened As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents groupInjuries As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtInjuries As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents groupProperty As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtProperty As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents cboIncidentType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents lblPertainsto As DevExpress.XtraEditors.LabelControl
    Friend WithEvents groupDetails As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtIncidentTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblIncidentTime As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtIncidentDate As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblIncidentDate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtEmployeeName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents bnlAssociate As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboContinuedWorking As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtComplain As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboWasTold As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtWhatTold As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents txtWhatHappened As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents tabWitness As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnSelectWitness As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtWitnessReference As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtWitnessJob As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents dateWitness As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtWitnessName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboReportedRight As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents txtObject As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents bsWitness As System.Windows.Forms.BindingSource
    Friend WithEvents ObmeRelDataSet As BellaVel.ObmeRelDataSet
    Friend WithEvents taWitness As BellaVel.ObmeRelDataSetTableAdapters.WitnessTableAdapter
    Friend WithEvents btnEditInjuries As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEditProperty As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEditComplain As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEditWhatTold As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnWhatHappened As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEditObject As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents lblRecordxOFx As DevExpress.XtraBars.BarStaticItem
End Class
