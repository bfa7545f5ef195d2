<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucTasksList
    Inherits DevExpress.XtraEditors.XtraUserControl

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucTasksList))
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.smallImages = New System.Windows.Forms.ImageList(Me.components)
        Me.rbDBMoveFirst = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMovePrevious = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMoveNext = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBMoveLast = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBAddNew = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBDelete = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDBSaveChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.rbCancelChanges = New DevExpress.XtraBars.BarButtonItem()
        Me.rbAddNew = New DevExpress.XtraBars.BarButtonItem()
        Me.rbEditTask = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPreview = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPrintTask = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPrintList = New DevExpress.XtraBars.BarButtonItem()
        Me.lblRecordxOFx = New DevExpress.XtraBars.BarStaticItem()
        Me.rbFilterDefault = New DevExpress.XtraBars.BarButtonItem()
        Me.rbFilterAll = New DevExpress.XtraBars.BarButtonItem()
        Me.rbClose = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPurgeCompleted = New DevExpress.XtraBars.BarButtonItem()
        Me.largeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.rpHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgActions = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgPrinting = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgFilters = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgExit = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.GridControl1 = New DevExpress.XtraGrid.GridControl()
        Me.bsSafetyTasks = New System.Windows.Forms.BindingSource(Me.components)
        Me.ObmeRelDataSet = New BellaVel.ObmeRelDataSet()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colTaskID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSubject = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStartDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDueDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompletionDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.StatusComboBox = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.gridImages = New System.Windows.Forms.ImageList(Me.components)
        Me.colPriority = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colHasWork = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colWorkID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRequestedBy = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAssignedTo = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colClassification = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCompleted = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPercentDone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.ComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.taSafetyTasks = New BellaVel.ObmeRelDataSetTableAdapters.SafetyTasksTableAdapter()
        Me.PopupMenu1 = New DevExpress.XtraBars.PopupMenu(Me.components)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsSafetyTasks, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StatusComboBox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ApplicationButtonText = Nothing
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.smallImages
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.rbDBMoveFirst, Me.rbDBMovePrevious, Me.rbDBMoveNext, Me.rbDBMoveLast, Me.rbDBAddNew, Me.rbDBDelete, Me.rbDBSaveChanges, Me.rbCancelChanges, Me.rbAddNew, Me.rbEditTask, Me.rbPreview, Me.rbPrintTask, Me.rbPrintList, Me.lblRecordxOFx, Me.rbFilterDefault, Me.rbFilterAll, Me.rbClose, Me.rbPurgeCompleted})
        Me.RibbonControl1.LargeImages = Me.largeImages
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 20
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
        '
        'smallImages
        '
        Me.smallImages.ImageStream = CType(resources.GetObject("smallImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.smallImages.TransparentColor = System.Drawing.Color.Transparent
        Me.smallImages.Images.SetKeyName(0, "cancel16_h.png")
        Me.smallImages.Images.SetKeyName(1, "delete16_h.png")
        Me.smallImages.Images.SetKeyName(2, "blue_first16_h.png")
        Me.smallImages.Images.SetKeyName(3, "blue_insert16_h.png")
        Me.smallImages.Images.SetKeyName(4, "blue_last16_h.png")
        Me.smallImages.Images.SetKeyName(5, "next16_h.png")
        Me.smallImages.Images.SetKeyName(6, "post16_h.png")
        Me.smallImages.Images.SetKeyName(7, "previous16_h.png")
        Me.smallImages.Images.SetKeyName(8, "Purge_Dates_16h.png")
        Me.smallImages.Images.SetKeyName(9, "Preview_16x16h.png")
        Me.smallImages.Images.SetKeyName(10, "PrintDialog_16x16h.png")
        Me.smallImages.Images.SetKeyName(11, "pencil2_16h.png")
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
        'rbCancelChanges
        '
        Me.rbCancelChanges.Caption = "Cancel Changes"
        Me.rbCancelChanges.Id = 8
        Me.rbCancelChanges.ImageIndex = 0
        Me.rbCancelChanges.Name = "rbCancelChanges"
        '
        'rbAddNew
        '
        Me.rbAddNew.Caption = "Add New"
        Me.rbAddNew.Id = 9
        Me.rbAddNew.LargeImageIndex = 0
        Me.rbAddNew.Name = "rbAddNew"
        '
        'rbEditTask
        '
        Me.rbEditTask.Caption = "Edit Task"
        Me.rbEditTask.Id = 10
        Me.rbEditTask.ImageIndex = 11
        Me.rbEditTask.LargeImageIndex = 4
        Me.rbEditTask.Name = "rbEditTask"
        '
        'rbPreview
        '
        Me.rbPreview.Caption = "Preview Task"
        Me.rbPreview.Id = 11
        Me.rbPreview.ImageIndex = 9
        Me.rbPreview.LargeImageIndex = 6
        Me.rbPreview.Name = "rbPreview"
        '
        'rbPrintTask
        '
        Me.rbPrintTask.Caption = "Print Task"
        Me.rbPrintTask.Id = 12
        Me.rbPrintTask.ImageIndex = 10
        Me.rbPrintTask.LargeImageIndex = 5
        Me.rbPrintTask.Name = "rbPrintTask"
        '
        'rbPrintList
        '
        Me.rbPrintList.Caption = "Print List"
        Me.rbPrintList.CausesValidation = True
        Me.rbPrintList.Id = 13
        Me.rbPrintList.LargeImageIndex = 7
        Me.rbPrintList.Name = "rbPrintList"
        '
        'lblRecordxOFx
        '
        Me.lblRecordxOFx.Alignment = DevExpress.XtraBars.BarItemLinkAlignment.Right
        Me.lblRecordxOFx.Caption = "No Current Record"
        Me.lblRecordxOFx.Id = 14
        Me.lblRecordxOFx.Name = "lblRecordxOFx"
        Me.lblRecordxOFx.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'rbFilterDefault
        '
        Me.rbFilterDefault.Caption = "Default (Open)"
        Me.rbFilterDefault.Id = 16
        Me.rbFilterDefault.LargeImageIndex = 8
        Me.rbFilterDefault.Name = "rbFilterDefault"
        '
        'rbFilterAll
        '
        Me.rbFilterAll.Caption = "View All"
        Me.rbFilterAll.Id = 17
        Me.rbFilterAll.LargeImageIndex = 9
        Me.rbFilterAll.Name = "rbFilterAll"
        '
        'rbClose
        '
        Me.rbClose.Caption = "Close"
        Me.rbClose.Id = 18
        Me.rbClose.LargeImageIndex = 3
        Me.rbClose.Name = "rbClose"
        '
        'rbPurgeCompleted
        '
        Me.rbPurgeCompleted.Caption = "Purge Completed"
        Me.rbPurgeCompleted.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbPurgeCompleted.Id = 19
        Me.rbPurgeCompleted.ImageIndex = 8
        Me.rbPurgeCompleted.Name = "rbPurgeCompleted"
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "Task_Add_32h.png")
        Me.largeImages.Images.SetKeyName(1, "Task_Delete_32h.png")
        Me.largeImages.Images.SetKeyName(2, "Task_Edit32h.png")
        Me.largeImages.Images.SetKeyName(3, "CloseHeaderAndFooter_32x32h.png")
        Me.largeImages.Images.SetKeyName(4, "Task_Details32h.png")
        Me.largeImages.Images.SetKeyName(5, "PrintDialog_32x32h.png")
        Me.largeImages.Images.SetKeyName(6, "Preview_32x32h.png")
        Me.largeImages.Images.SetKeyName(7, "PrintTable32.png")
        Me.largeImages.Images.SetKeyName(8, "SortAndFilter32h.png")
        Me.largeImages.Images.SetKeyName(9, "Task_ViewAll_32h.png")
        '
        'rpHome
        '
        Me.rpHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgActions, Me.rgPrinting, Me.rgFilters, Me.rgExit})
        Me.rpHome.Name = "rpHome"
        Me.rpHome.Text = "Safety Tasks"
        '
        'rgActions
        '
        Me.rgActions.ItemLinks.Add(Me.rbAddNew)
        Me.rgActions.ItemLinks.Add(Me.rbEditTask)
        Me.rgActions.Name = "rgActions"
        Me.rgActions.ShowCaptionButton = False
        Me.rgActions.Text = "Actions"
        '
        'rgPrinting
        '
        Me.rgPrinting.ItemLinks.Add(Me.rbPreview)
        Me.rgPrinting.ItemLinks.Add(Me.rbPrintTask)
        Me.rgPrinting.ItemLinks.Add(Me.rbPrintList)
        Me.rgPrinting.Name = "rgPrinting"
        Me.rgPrinting.ShowCaptionButton = False
        Me.rgPrinting.Text = "Printing"
        '
        'rgFilters
        '
        Me.rgFilters.ItemLinks.Add(Me.rbFilterDefault)
        Me.rgFilters.ItemLinks.Add(Me.rbFilterAll)
        Me.rgFilters.Name = "rgFilters"
        Me.rgFilters.ShowCaptionButton = False
        Me.rgFilters.Text = "Filters"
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
        'GridControl1
        '
        Me.GridControl1.DataSource = Me.bsSafetyTasks
        Me.GridControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControl1.Location = New System.Drawing.Point(0, 140)
        Me.GridControl1.MainView = Me.GridView1
        Me.GridControl1.MenuManager = Me.RibbonControl1
        Me.GridControl1.Name = "GridControl1"
        Me.GridControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ImageComboBox1, Me.ProgressBar1, Me.ComboBox1, Me.StatusComboBox})
        Me.GridControl1.Size = New System.Drawing.Size(1000, 495)
        Me.GridControl1.TabIndex = 2
        Me.GridControl1.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView1})
        '
        'bsSafetyTasks
        '
        Me.bsSafetyTasks.DataMember = "SafetyTasks"
        Me.bsSafetyTasks.DataSource = Me.ObmeRelDataSet
        '
        'ObmeRelDataSet
        '
        Me.ObmeRelDataSet.DataSetName = "ObmeRelDataSet"
        Me.ObmeRelDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colTaskID, Me.colSubject, Me.colDescription, Me.colStartDate, Me.colDueDate, Me.colCompletionDate, Me.colStatus, Me.colPriority, Me.colHasWork, Me.colWorkID, Me.colRequestedBy, Me.colAssignedTo, Me.colClassification, Me.colCompleted, Me.colPercentDone})
        Me.GridView1.GridControl = Me.GridControl1
        Me.GridView1.Images = Me.gridImages
        Me.GridView1.Name = "GridView1"
        Me.GridView1.OptionsView.ShowAutoFilterRow = True
        Me.GridView1.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colPercentDone, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colTaskID
        '
        Me.colTaskID.FieldName = "TaskID"
        Me.colTaskID.Name = "colTaskID"
        Me.colTaskID.OptionsColumn.AllowEdit = False
        '
        'colSubject
        '
        Me.colSubject.FieldName = "Subject"
        Me.colSubject.Name = "colSubject"
        Me.colSubject.OptionsColumn.AllowEdit = False
        Me.colSubject.Visible = True
        Me.colSubject.VisibleIndex = 1
        Me.colSubject.Width = 447
        '
        'colDescription
        '
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        '
        'colStartDate
        '
        Me.colStartDate.FieldName = "StartDate"
        Me.colStartDate.Name = "colStartDate"
        Me.colStartDate.OptionsColumn.AllowEdit = False
        Me.colStartDate.Visible = True
        Me.colStartDate.VisibleIndex = 2
        Me.colStartDate.Width = 117
        '
        'colDueDate
        '
        Me.colDueDate.FieldName = "DueDate"
        Me.colDueDate.Name = "colDueDate"
        Me.colDueDate.OptionsColumn.AllowEdit = False
        Me.colDueDate.Visible = True
        Me.colDueDate.VisibleIndex = 3
        Me.colDueDate.Width = 106
        '
        'colCompletionDate
        '
        Me.colCompletionDate.Caption = "Completed"
        Me.colCompletionDate.FieldName = "CompletionDate"
        Me.colCompletionDate.Name = "colCompletionDate"
        Me.colCompletionDate.OptionsColumn.AllowEdit = False
        Me.colCompletionDate.Visible = True
        Me.colCompletionDate.VisibleIndex = 5
        Me.colCompletionDate.Width = 119
        '
        'colStatus
        '
        Me.colStatus.ColumnEdit = Me.StatusComboBox
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        Me.colStatus.OptionsColumn.AllowEdit = False
        Me.colStatus.OptionsColumn.AllowGroup = DevExpress.Utils.DefaultBoolean.[False]
        Me.colStatus.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colStatus.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        Me.colStatus.Visible = True
        Me.colStatus.VisibleIndex = 8
        Me.colStatus.Width = 184
        '
        'StatusComboBox
        '
        Me.StatusComboBox.AutoHeight = False
        Me.StatusComboBox.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.StatusComboBox.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Not Started", 0, 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("In Progress", 1, 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Completed", 2, 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("On Hold", 3, 7), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Deferred", 4, 8)})
        Me.StatusComboBox.Name = "StatusComboBox"
        Me.StatusComboBox.SmallImages = Me.gridImages
        '
        'gridImages
        '
        Me.gridImages.ImageStream = CType(resources.GetObject("gridImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.gridImages.TransparentColor = System.Drawing.Color.Transparent
        Me.gridImages.Images.SetKeyName(0, "Problem16h.png")
        Me.gridImages.Images.SetKeyName(1, "bullet_ball_glass_grey16h.png")
        Me.gridImages.Images.SetKeyName(2, "arrow_down_blue16h.png")
        Me.gridImages.Images.SetKeyName(3, "Priority16h.png")
        Me.gridImages.Images.SetKeyName(4, "NoGo15h.png")
        Me.gridImages.Images.SetKeyName(5, "Go16h.png")
        Me.gridImages.Images.SetKeyName(6, "Start flag 16h.png")
        Me.gridImages.Images.SetKeyName(7, "Pause1_16h.png")
        Me.gridImages.Images.SetKeyName(8, "State_Task_Deferred16h.png")
        '
        'colPriority
        '
        Me.colPriority.ColumnEdit = Me.ImageComboBox1
        Me.colPriority.FieldName = "Priority"
        Me.colPriority.ImageAlignment = System.Drawing.StringAlignment.Center
        Me.colPriority.ImageIndex = 3
        Me.colPriority.Name = "colPriority"
        Me.colPriority.OptionsColumn.AllowEdit = False
        Me.colPriority.OptionsColumn.FixedWidth = True
        Me.colPriority.OptionsColumn.ShowCaption = False
        Me.colPriority.Visible = True
        Me.colPriority.VisibleIndex = 0
        Me.colPriority.Width = 44
        '
        'ImageComboBox1
        '
        Me.ImageComboBox1.AutoHeight = False
        Me.ImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ImageComboBox1.GlyphAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.ImageComboBox1.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("High Importance", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Normal", 1, -1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Low Importance", 2, 2)})
        Me.ImageComboBox1.Name = "ImageComboBox1"
        Me.ImageComboBox1.SmallImages = Me.gridImages
        '
        'colHasWork
        '
        Me.colHasWork.FieldName = "HasWork"
        Me.colHasWork.Name = "colHasWork"
        Me.colHasWork.OptionsColumn.AllowEdit = False
        '
        'colWorkID
        '
        Me.colWorkID.FieldName = "WorkID"
        Me.colWorkID.Name = "colWorkID"
        Me.colWorkID.OptionsColumn.AllowEdit = False
        '
        'colRequestedBy
        '
        Me.colRequestedBy.FieldName = "RequestedBy"
        Me.colRequestedBy.Name = "colRequestedBy"
        Me.colRequestedBy.OptionsColumn.AllowEdit = False
        Me.colRequestedBy.Visible = True
        Me.colRequestedBy.VisibleIndex = 6
        Me.colRequestedBy.Width = 247
        '
        'colAssignedTo
        '
        Me.colAssignedTo.FieldName = "AssignedTo"
        Me.colAssignedTo.Name = "colAssignedTo"
        Me.colAssignedTo.OptionsColumn.AllowEdit = False
        '
        'colClassification
        '
        Me.colClassification.FieldName = "Classification"
        Me.colClassification.Name = "colClassification"
        Me.colClassification.OptionsColumn.AllowEdit = False
        Me.colClassification.Visible = True
        Me.colClassification.VisibleIndex = 7
        Me.colClassification.Width = 251
        '
        'colCompleted
        '
        Me.colCompleted.Caption = "Done"
        Me.colCompleted.FieldName = "Completed"
        Me.colCompleted.Name = "colCompleted"
        Me.colCompleted.OptionsColumn.AllowEdit = False
        Me.colCompleted.Width = 73
        '
        'colPercentDone
        '
        Me.colPercentDone.Caption = "% Done"
        Me.colPercentDone.ColumnEdit = Me.ProgressBar1
        Me.colPercentDone.FieldName = "PercentDone"
        Me.colPercentDone.Name = "colPercentDone"
        Me.colPercentDone.OptionsColumn.AllowEdit = False
        Me.colPercentDone.Visible = True
        Me.colPercentDone.VisibleIndex = 4
        Me.colPercentDone.Width = 101
        '
        'ProgressBar1
        '
        Me.ProgressBar1.Name = "ProgressBar1"
        '
        'ComboBox1
        '
        Me.ComboBox1.AutoHeight = False
        Me.ComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.ComboBox1.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.ComboBox1.ExportMode = DevExpress.XtraEditors.Repository.ExportMode.Value
        Me.ComboBox1.HideSelection = False
        Me.ComboBox1.Items.AddRange(New Object() {"Not Started", "In Progress", "Completed", "On Hold", "Deferred"})
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'taSafetyTasks
        '
        Me.taSafetyTasks.ClearBeforeFill = True
        '
        'PopupMenu1
        '
        Me.PopupMenu1.ItemLinks.Add(Me.rbEditTask)
        Me.PopupMenu1.ItemLinks.Add(Me.rbPreview, True)
        Me.PopupMenu1.ItemLinks.Add(Me.rbPrintTask)
        Me.PopupMenu1.ItemLinks.Add(Me.rbPurgeCompleted)
        Me.PopupMenu1.Name = "PopupMenu1"
        Me.PopupMenu1.Ribbon = Me.RibbonControl1
        '
        'ucTasksList
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GridControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "ucTasksList"
        Me.Size = New System.Drawing.Size(1000, 660)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsSafetyTasks, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ObmeRelDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StatusComboBox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rgActions As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents largeImages As System.Windows.Forms.ImageList
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents rbDBMoveFirst As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMovePrevious As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMoveNext As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMoveLast As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBAddNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBSaveChanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbCancelChanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbAddNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbEditTask As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents rbPreview As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPrintTask As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPrintList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgPrinting As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents bsSafetyTasks As System.Windows.Forms.BindingSource
    Friend WithEvents ObmeRelDataSet As BellaVel.ObmeRelDataSet
    Friend WithEvents colTaskID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSubject As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStartDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDueDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCompletionDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPriority As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHasWork As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWorkID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRequestedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssignedTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassification As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCompleted As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents taSafetyTasks As BellaVel.ObmeRelDataSetTableAdapters.SafetyTasksTableAdapter
    Friend WithEvents lblRecordxOFx As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents rbFilterDefault As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFilterAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgFilters As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rbClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgExit As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents gridImages As System.Windows.Forms.ImageList
    Friend WithEvents ImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents ProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents colPercentDone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents StatusComboBox As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents smallImages As System.Windows.Forms.ImageList
    Friend WithEvents PopupMenu1 As DevExpress.XtraBars.PopupMenu
    Friend WithEvents rbPurgeCompleted As DevExpress.XtraBars.BarButtonItem

End Class
