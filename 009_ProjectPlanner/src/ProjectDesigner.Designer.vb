<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ProjectDesigner
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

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
        Dim SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(ProjectPlanner.SplashScreen1), True, True)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ProjectDesigner))
        Dim SuperToolTip2 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem18 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem18 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip16 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem5 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem5 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip11 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem3 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem4 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip12 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem4 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem2 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip4 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem11 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem11 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip6 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem13 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem13 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip1 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem1 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem1 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Dim SuperToolTip10 As DevExpress.Utils.SuperToolTip = New DevExpress.Utils.SuperToolTip()
        Dim ToolTipTitleItem2 As DevExpress.Utils.ToolTipTitleItem = New DevExpress.Utils.ToolTipTitleItem()
        Dim ToolTipItem3 As DevExpress.Utils.ToolTipItem = New DevExpress.Utils.ToolTipItem()
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu()
        Me.rbOpen = New DevExpress.XtraBars.BarButtonItem()
        Me.rmSaveAs = New DevExpress.XtraBars.BarSubItem()
        Me.rbSaveAsProject = New DevExpress.XtraBars.BarButtonItem()
        Me.rbSaveAsExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.rbSaveHTML = New DevExpress.XtraBars.BarButtonItem()
        Me.rbSaveAsPDF = New DevExpress.XtraBars.BarButtonItem()
        Me.rmPrint = New DevExpress.XtraBars.BarSubItem()
        Me.rbPrint = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPrintPreview = New DevExpress.XtraBars.BarButtonItem()
        Me.rbExit = New DevExpress.XtraBars.BarButtonItem()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.ImagesSmall = New System.Windows.Forms.ImageList()
        Me.rbNewProject = New DevExpress.XtraBars.BarButtonItem()
        Me.rbProperties = New DevExpress.XtraBars.BarButtonItem()
        Me.rbEditTask = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDeleteTask = New DevExpress.XtraBars.BarButtonItem()
        Me.rmInsert = New DevExpress.XtraBars.BarSubItem()
        Me.rbInsertTask = New DevExpress.XtraBars.BarButtonItem()
        Me.rbSave = New DevExpress.XtraBars.BarButtonItem()
        Me.rmDaysOpts = New DevExpress.XtraBars.BarSubItem()
        Me.rbViewDatePicker = New DevExpress.XtraBars.BarCheckItem()
        Me.rbReport = New DevExpress.XtraBars.BarButtonItem()
        Me.BarEditItem1 = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.sbProgress = New DevExpress.XtraBars.BarEditItem()
        Me.sbiProgress = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.rbPrintSetup = New DevExpress.XtraBars.BarButtonItem()
        Me.rbMoveTaskUp = New DevExpress.XtraBars.BarButtonItem()
        Me.rbMoveTaskDown = New DevExpress.XtraBars.BarButtonItem()
        Me.rbZoomIn = New DevExpress.XtraBars.BarButtonItem()
        Me.rbZoomOut = New DevExpress.XtraBars.BarButtonItem()
        Me.sbFileName = New DevExpress.XtraBars.BarStaticItem()
        Me.rmHelp = New DevExpress.XtraBars.BarSubItem()
        Me.rbHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.rbBrowseHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.ImagesLarge = New System.Windows.Forms.ImageList()
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgPrintOptions = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup4 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgZoom = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rbiProgess = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemProgressBar2 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemZoomTrackBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemZoomTrackBar()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.ClientPanel = New DevExpress.XtraEditors.PanelControl()
        Me.SS1 = New FarPoint.Win.Spread.FpSpread()
        Me.SS1_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog()
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog()
        Me.rbProgress = New DevExpress.XtraBars.BarEditItem()
        Me.BarEditItem2 = New DevExpress.XtraBars.BarEditItem()
        Me.ImageActions = New System.Windows.Forms.ImageList()
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sbiProgress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.rbiProgess, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemZoomTrackBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ClientPanel.SuspendLayout()
        CType(Me.SS1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SS1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ApplicationMenu1
        '
        Me.ApplicationMenu1.ItemLinks.Add(Me.rbOpen)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmSaveAs, True)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmPrint, True)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rbExit, True)
        Me.ApplicationMenu1.Name = "ApplicationMenu1"
        Me.ApplicationMenu1.Ribbon = Me.RibbonControl
        '
        'rbOpen
        '
        Me.rbOpen.Caption = "Open"
        Me.rbOpen.Description = "Opens a saved document  (Ctrl+0)"
        Me.rbOpen.Id = 9
        Me.rbOpen.ImageIndex = 3
        Me.rbOpen.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.O))
        Me.rbOpen.LargeImageIndex = 6
        Me.rbOpen.Name = "rbOpen"
        '
        'rmSaveAs
        '
        Me.rmSaveAs.Caption = "Save As..."
        Me.rmSaveAs.Description = "Provides different saving and export options"
        Me.rmSaveAs.Id = 16
        Me.rmSaveAs.LargeImageIndex = 8
        Me.rmSaveAs.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbSaveAsProject), New DevExpress.XtraBars.LinkPersistInfo(Me.rbSaveAsExcel, True), New DevExpress.XtraBars.LinkPersistInfo(Me.rbSaveHTML), New DevExpress.XtraBars.LinkPersistInfo(Me.rbSaveAsPDF)})
        Me.rmSaveAs.Name = "rmSaveAs"
        '
        'rbSaveAsProject
        '
        Me.rbSaveAsProject.Caption = "Save as Project File"
        Me.rbSaveAsProject.Description = "Saves the current document in the native format (CTRL+S)"
        Me.rbSaveAsProject.Id = 17
        Me.rbSaveAsProject.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S))
        Me.rbSaveAsProject.LargeImageIndex = 12
        Me.rbSaveAsProject.Name = "rbSaveAsProject"
        '
        'rbSaveAsExcel
        '
        Me.rbSaveAsExcel.Caption = "Save as Excel File"
        Me.rbSaveAsExcel.Description = "Saves or Exports the current document to the Excel format"
        Me.rbSaveAsExcel.Id = 18
        Me.rbSaveAsExcel.LargeImageIndex = 13
        Me.rbSaveAsExcel.Name = "rbSaveAsExcel"
        '
        'rbSaveHTML
        '
        Me.rbSaveHTML.Caption = "Save as HTML"
        Me.rbSaveHTML.Description = "Saves or Exports the current document as and HTML table"
        Me.rbSaveHTML.Id = 19
        Me.rbSaveHTML.LargeImageIndex = 14
        Me.rbSaveHTML.Name = "rbSaveHTML"
        '
        'rbSaveAsPDF
        '
        Me.rbSaveAsPDF.Caption = "Save as PDF File"
        Me.rbSaveAsPDF.Description = "Saves or Exports the current document to the PDF format"
        Me.rbSaveAsPDF.Id = 20
        Me.rbSaveAsPDF.LargeImageIndex = 15
        Me.rbSaveAsPDF.Name = "rbSaveAsPDF"
        '
        'rmPrint
        '
        Me.rmPrint.Caption = "Print Options"
        Me.rmPrint.Description = "Displays printing options"
        Me.rmPrint.Id = 12
        Me.rmPrint.ImageIndex = 10
        Me.rmPrint.LargeImageIndex = 17
        Me.rmPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrint), New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintPreview)})
        Me.rmPrint.Name = "rmPrint"
        '
        'rbPrint
        '
        Me.rbPrint.Caption = "Print Document"
        Me.rbPrint.Description = "Select a printer, number of copies and other options prior to printing (Ctrl+P)"
        Me.rbPrint.Id = 13
        Me.rbPrint.ImageIndex = 6
        Me.rbPrint.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.P))
        Me.rbPrint.LargeImageIndex = 9
        Me.rbPrint.Name = "rbPrint"
        '
        'rbPrintPreview
        '
        Me.rbPrintPreview.Caption = "Print Preview"
        Me.rbPrintPreview.Description = "Allows you to preview your document prior to printing (Ctrl+F2)"
        Me.rbPrintPreview.Id = 14
        Me.rbPrintPreview.ImageIndex = 7
        Me.rbPrintPreview.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F2))
        Me.rbPrintPreview.LargeImageIndex = 10
        Me.rbPrintPreview.Name = "rbPrintPreview"
        '
        'rbExit
        '
        Me.rbExit.Caption = "Exit Planner"
        Me.rbExit.Description = "Exits the Project Planner  (Ctrl+F4)"
        Me.rbExit.Id = 15
        Me.rbExit.ImageIndex = 2
        Me.rbExit.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F4))
        Me.rbExit.LargeImageIndex = 11
        Me.rbExit.Name = "rbExit"
        '
        'RibbonControl
        '
        Me.RibbonControl.ApplicationButtonDropDownControl = Me.ApplicationMenu1
        Me.RibbonControl.ApplicationButtonText = "File"
        Me.RibbonControl.ColorScheme = DevExpress.XtraBars.Ribbon.RibbonControlColorScheme.Yellow
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Images = Me.ImagesSmall
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.rbNewProject, Me.rbProperties, Me.rbEditTask, Me.rbDeleteTask, Me.rmInsert, Me.rbInsertTask, Me.rbOpen, Me.rbSave, Me.rmPrint, Me.rbPrint, Me.rbPrintPreview, Me.rbExit, Me.rmSaveAs, Me.rbSaveAsProject, Me.rbSaveAsExcel, Me.rbSaveHTML, Me.rbSaveAsPDF, Me.rmDaysOpts, Me.rbViewDatePicker, Me.rbReport, Me.BarEditItem1, Me.sbProgress, Me.rbPrintSetup, Me.rbMoveTaskUp, Me.rbMoveTaskDown, Me.rbZoomIn, Me.rbZoomOut, Me.sbFileName, Me.rmHelp, Me.rbHelp, Me.rbBrowseHelp})
        Me.RibbonControl.LargeImages = Me.ImagesLarge
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 39
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.PageHeaderItemLinks.Add(Me.rmHelp)
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1})
        Me.RibbonControl.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.rbiProgess, Me.RepositoryItemProgressBar1, Me.RepositoryItemProgressBar2, Me.RepositoryItemComboBox1, Me.sbiProgress, Me.RepositoryItemZoomTrackBar1})
        Me.RibbonControl.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControl.Size = New System.Drawing.Size(1184, 145)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
        Me.RibbonControl.Toolbar.ItemLinks.Add(Me.rbOpen)
        Me.RibbonControl.Toolbar.ItemLinks.Add(Me.rbSave)
        Me.RibbonControl.Toolbar.ItemLinks.Add(Me.rbExit)
        '
        'ImagesSmall
        '
        Me.ImagesSmall.ImageStream = CType(resources.GetObject("ImagesSmall.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImagesSmall.TransparentColor = System.Drawing.Color.Transparent
        Me.ImagesSmall.Images.SetKeyName(0, "InsertAbove16h.png")
        Me.ImagesSmall.Images.SetKeyName(1, "Save_16x16h.png")
        Me.ImagesSmall.Images.SetKeyName(2, "CloseHeaderAndFooter_16x16h.png")
        Me.ImagesSmall.Images.SetKeyName(3, "OpenFile_16x16h.png")
        Me.ImagesSmall.Images.SetKeyName(4, "Next_16x16h.png")
        Me.ImagesSmall.Images.SetKeyName(5, "Previous_16x16h.png")
        Me.ImagesSmall.Images.SetKeyName(6, "PrintDialog_16x16h.png")
        Me.ImagesSmall.Images.SetKeyName(7, "Preview_16x16h.png")
        Me.ImagesSmall.Images.SetKeyName(8, "ZoomIn_16x16h.png")
        Me.ImagesSmall.Images.SetKeyName(9, "ZoomOut_16x16h.png")
        Me.ImagesSmall.Images.SetKeyName(10, "PrintSetup16x16h.png")
        Me.ImagesSmall.Images.SetKeyName(11, "_Help_16h.png")
        Me.ImagesSmall.Images.SetKeyName(12, "_Help16h.png")
        '
        'rbNewProject
        '
        Me.rbNewProject.Caption = "New Project"
        Me.rbNewProject.Description = "Creates a new blank project (Ctrl+N)"
        Me.rbNewProject.Id = 0
        Me.rbNewProject.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N))
        Me.rbNewProject.LargeImageIndex = 0
        Me.rbNewProject.Name = "rbNewProject"
        ToolTipTitleItem18.Text = "New (Ctrl+N)"
        ToolTipItem18.LeftIndent = 6
        ToolTipItem18.Text = "Creates a new blank project withn new properties"
        SuperToolTip2.Items.Add(ToolTipTitleItem18)
        SuperToolTip2.Items.Add(ToolTipItem18)
        Me.rbNewProject.SuperTip = SuperToolTip2
        '
        'rbProperties
        '
        Me.rbProperties.Caption = "Project Settings"
        Me.rbProperties.Id = 1
        Me.rbProperties.LargeImageIndex = 1
        Me.rbProperties.Name = "rbProperties"
        ToolTipTitleItem5.Text = "Project Settings"
        ToolTipItem5.LeftIndent = 6
        ToolTipItem5.Text = "Allows for the editing of project notes and title"
        SuperToolTip16.Items.Add(ToolTipTitleItem5)
        SuperToolTip16.Items.Add(ToolTipItem5)
        Me.rbProperties.SuperTip = SuperToolTip16
        '
        'rbEditTask
        '
        Me.rbEditTask.Caption = "Add-Edit Task"
        Me.rbEditTask.Id = 2
        Me.rbEditTask.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F5))
        Me.rbEditTask.LargeImageIndex = 3
        Me.rbEditTask.Name = "rbEditTask"
        ToolTipTitleItem3.Text = "Add or Edit Task  (Ctrl+F5)"
        ToolTipItem4.LeftIndent = 6
        ToolTipItem4.Text = "Allows the editing of the selection"
        SuperToolTip11.Items.Add(ToolTipTitleItem3)
        SuperToolTip11.Items.Add(ToolTipItem4)
        Me.rbEditTask.SuperTip = SuperToolTip11
        '
        'rbDeleteTask
        '
        Me.rbDeleteTask.Caption = "Delete Task"
        Me.rbDeleteTask.Id = 3
        Me.rbDeleteTask.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Delete))
        Me.rbDeleteTask.LargeImageIndex = 4
        Me.rbDeleteTask.Name = "rbDeleteTask"
        ToolTipTitleItem4.Text = "Delete Task  (Ctrl+Delete)"
        ToolTipItem2.LeftIndent = 6
        ToolTipItem2.Text = "Allows you to delete the selection"
        SuperToolTip12.Items.Add(ToolTipTitleItem4)
        SuperToolTip12.Items.Add(ToolTipItem2)
        Me.rbDeleteTask.SuperTip = SuperToolTip12
        '
        'rmInsert
        '
        Me.rmInsert.Caption = "Insert Task"
        Me.rmInsert.Id = 5
        Me.rmInsert.LargeImageIndex = 5
        Me.rmInsert.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbInsertTask)})
        Me.rmInsert.Name = "rmInsert"
        ToolTipTitleItem11.Text = "Insert Task"
        ToolTipItem11.LeftIndent = 6
        ToolTipItem11.Text = "Allows you to insert a new task"
        SuperToolTip4.Items.Add(ToolTipTitleItem11)
        SuperToolTip4.Items.Add(ToolTipItem11)
        Me.rmInsert.SuperTip = SuperToolTip4
        '
        'rbInsertTask
        '
        Me.rbInsertTask.Caption = "Insert Task Above"
        Me.rbInsertTask.Description = "Inserts a new task directly above the selection"
        Me.rbInsertTask.Id = 8
        Me.rbInsertTask.ImageIndex = 0
        Me.rbInsertTask.Name = "rbInsertTask"
        ToolTipTitleItem13.Text = "Insert Above"
        ToolTipItem13.LeftIndent = 6
        ToolTipItem13.Text = "Inserts a new task directly above the selection"
        SuperToolTip6.Items.Add(ToolTipTitleItem13)
        SuperToolTip6.Items.Add(ToolTipItem13)
        Me.rbInsertTask.SuperTip = SuperToolTip6
        '
        'rbSave
        '
        Me.rbSave.Caption = "Save"
        Me.rbSave.Description = "Saves the current document with current name and type (Ctrl+S)"
        Me.rbSave.Id = 10
        Me.rbSave.ImageIndex = 1
        Me.rbSave.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S))
        Me.rbSave.LargeImageIndex = 7
        Me.rbSave.Name = "rbSave"
        ToolTipTitleItem1.Text = "Save"
        ToolTipItem1.LeftIndent = 6
        ToolTipItem1.Text = "Saves the current project with the current name and location"
        SuperToolTip1.Items.Add(ToolTipTitleItem1)
        SuperToolTip1.Items.Add(ToolTipItem1)
        Me.rbSave.SuperTip = SuperToolTip1
        '
        'rmDaysOpts
        '
        Me.rmDaysOpts.Caption = "Days Project"
        Me.rmDaysOpts.Id = 21
        Me.rmDaysOpts.LargeImageIndex = 16
        Me.rmDaysOpts.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbViewDatePicker)})
        Me.rmDaysOpts.Name = "rmDaysOpts"
        ToolTipTitleItem2.Text = "Days Project"
        ToolTipItem3.LeftIndent = 6
        ToolTipItem3.Text = "Provides options specific to Multiple Days type projects"
        SuperToolTip10.Items.Add(ToolTipTitleItem2)
        SuperToolTip10.Items.Add(ToolTipItem3)
        Me.rmDaysOpts.SuperTip = SuperToolTip10
        '
        'rbViewDatePicker
        '
        Me.rbViewDatePicker.Caption = "View Date/Assignment"
        Me.rbViewDatePicker.Id = 22
        Me.rbViewDatePicker.Name = "rbViewDatePicker"
        '
        'rbReport
        '
        Me.rbReport.Caption = "Project Report"
        Me.rbReport.Id = 23
        Me.rbReport.LargeImageIndex = 2
        Me.rbReport.Name = "rbReport"
        '
        'BarEditItem1
        '
        Me.BarEditItem1.Caption = "BarEditItem1"
        Me.BarEditItem1.Edit = Me.RepositoryItemProgressBar1
        Me.BarEditItem1.Id = 25
        Me.BarEditItem1.Name = "BarEditItem1"
        '
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        '
        'sbProgress
        '
        Me.sbProgress.Edit = Me.sbiProgress
        Me.sbProgress.Id = 28
        Me.sbProgress.Name = "sbProgress"
        Me.sbProgress.Width = 100
        '
        'sbiProgress
        '
        Me.sbiProgress.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.sbiProgress.Name = "sbiProgress"
        '
        'rbPrintSetup
        '
        Me.rbPrintSetup.Caption = "Print Page Setup"
        Me.rbPrintSetup.Description = "Allows to setup margins, headers, etc."
        Me.rbPrintSetup.Id = 29
        Me.rbPrintSetup.LargeImageIndex = 21
        Me.rbPrintSetup.Name = "rbPrintSetup"
        '
        'rbMoveTaskUp
        '
        Me.rbMoveTaskUp.Caption = "Move Up"
        Me.rbMoveTaskUp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbMoveTaskUp.Id = 30
        Me.rbMoveTaskUp.ImageIndex = 5
        Me.rbMoveTaskUp.LargeImageIndex = 23
        Me.rbMoveTaskUp.Name = "rbMoveTaskUp"
        '
        'rbMoveTaskDown
        '
        Me.rbMoveTaskDown.Caption = "Move Down"
        Me.rbMoveTaskDown.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbMoveTaskDown.Id = 31
        Me.rbMoveTaskDown.ImageIndex = 4
        Me.rbMoveTaskDown.LargeImageIndex = 22
        Me.rbMoveTaskDown.Name = "rbMoveTaskDown"
        '
        'rbZoomIn
        '
        Me.rbZoomIn.Caption = "Zoom In"
        Me.rbZoomIn.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbZoomIn.Id = 33
        Me.rbZoomIn.ImageIndex = 8
        Me.rbZoomIn.LargeImageIndex = 18
        Me.rbZoomIn.Name = "rbZoomIn"
        '
        'rbZoomOut
        '
        Me.rbZoomOut.Caption = "Zoom Out"
        Me.rbZoomOut.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbZoomOut.Id = 34
        Me.rbZoomOut.ImageIndex = 9
        Me.rbZoomOut.LargeImageIndex = 19
        Me.rbZoomOut.Name = "rbZoomOut"
        '
        'sbFileName
        '
        Me.sbFileName.Id = 35
        Me.sbFileName.Name = "sbFileName"
        Me.sbFileName.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'rmHelp
        '
        Me.rmHelp.Caption = "Help"
        Me.rmHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmHelp.Id = 36
        Me.rmHelp.ImageIndex = 11
        Me.rmHelp.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbHelp), New DevExpress.XtraBars.LinkPersistInfo(Me.rbBrowseHelp)})
        Me.rmHelp.Name = "rmHelp"
        '
        'rbHelp
        '
        Me.rbHelp.Caption = "Module Help"
        Me.rbHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbHelp.Id = 37
        Me.rbHelp.ImageIndex = 11
        Me.rbHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.rbHelp.Name = "rbHelp"
        '
        'rbBrowseHelp
        '
        Me.rbBrowseHelp.Caption = "Browse Help Files"
        Me.rbBrowseHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbBrowseHelp.Id = 38
        Me.rbBrowseHelp.ImageIndex = 12
        Me.rbBrowseHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1))
        Me.rbBrowseHelp.Name = "rbBrowseHelp"
        '
        'ImagesLarge
        '
        Me.ImagesLarge.ImageStream = CType(resources.GetObject("ImagesLarge.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImagesLarge.TransparentColor = System.Drawing.Color.Transparent
        Me.ImagesLarge.Images.SetKeyName(0, "gantt_chart_32h.png")
        Me.ImagesLarge.Images.SetKeyName(1, "preferences32h.png")
        Me.ImagesLarge.Images.SetKeyName(2, "Report32.png")
        Me.ImagesLarge.Images.SetKeyName(3, "Task_edit_32h.png")
        Me.ImagesLarge.Images.SetKeyName(4, "2Task_delete_32h.png")
        Me.ImagesLarge.Images.SetKeyName(5, "2Insert_Task_32h.png")
        Me.ImagesLarge.Images.SetKeyName(6, "OpenFile_32x32h.png")
        Me.ImagesLarge.Images.SetKeyName(7, "Save32.png")
        Me.ImagesLarge.Images.SetKeyName(8, "SaveAs32.png")
        Me.ImagesLarge.Images.SetKeyName(9, "PrintDialog_32x32h.png")
        Me.ImagesLarge.Images.SetKeyName(10, "Preview_32x32h.png")
        Me.ImagesLarge.Images.SetKeyName(11, "CloseHeaderAndFooter_32x32h.png")
        Me.ImagesLarge.Images.SetKeyName(12, "gantt_32h.png")
        Me.ImagesLarge.Images.SetKeyName(13, "ExportToXLS_32x32h.png")
        Me.ImagesLarge.Images.SetKeyName(14, "ExportToHTML_32x32h.png")
        Me.ImagesLarge.Images.SetKeyName(15, "ExportToPDF_32x32h.png")
        Me.ImagesLarge.Images.SetKeyName(16, "sigma_general_calendar_32h.png")
        Me.ImagesLarge.Images.SetKeyName(17, "Print32h.png")
        Me.ImagesLarge.Images.SetKeyName(18, "ZoomIn32.png")
        Me.ImagesLarge.Images.SetKeyName(19, "ZoomOut32.png")
        Me.ImagesLarge.Images.SetKeyName(20, "Properties32.png")
        Me.ImagesLarge.Images.SetKeyName(21, "PrintSetup32x32h.png")
        Me.ImagesLarge.Images.SetKeyName(22, "Next_32x32h.png")
        Me.ImagesLarge.Images.SetKeyName(23, "Previous_32x32h.png")
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.RibbonPageGroup1, Me.rgPrintOptions, Me.RibbonPageGroup2, Me.RibbonPageGroup4, Me.rgZoom})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Home"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.ItemLinks.Add(Me.rbNewProject)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.rbProperties)
        Me.RibbonPageGroup1.ItemLinks.Add(Me.rbReport)
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.ShowCaptionButton = False
        Me.RibbonPageGroup1.Text = "Options"
        '
        'rgPrintOptions
        '
        Me.rgPrintOptions.ItemLinks.Add(Me.rbPrint)
        Me.rgPrintOptions.ItemLinks.Add(Me.rbPrintPreview)
        Me.rgPrintOptions.Name = "rgPrintOptions"
        Me.rgPrintOptions.ShowCaptionButton = False
        Me.rgPrintOptions.Text = "Print Options"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.ItemLinks.Add(Me.rbEditTask)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.rbDeleteTask)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.rmInsert)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.rbMoveTaskUp, True)
        Me.RibbonPageGroup2.ItemLinks.Add(Me.rbMoveTaskDown)
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.ShowCaptionButton = False
        Me.RibbonPageGroup2.Text = "Tasks"
        '
        'RibbonPageGroup4
        '
        Me.RibbonPageGroup4.ItemLinks.Add(Me.rmDaysOpts)
        Me.RibbonPageGroup4.Name = "RibbonPageGroup4"
        Me.RibbonPageGroup4.ShowCaptionButton = False
        Me.RibbonPageGroup4.Text = "View Options"
        '
        'rgZoom
        '
        Me.rgZoom.ItemLinks.Add(Me.rbZoomIn)
        Me.rgZoom.ItemLinks.Add(Me.rbZoomOut)
        Me.rgZoom.Name = "rgZoom"
        Me.rgZoom.Text = "Display Zoom"
        '
        'rbiProgess
        '
        Me.rbiProgess.AutoHeight = False
        Me.rbiProgess.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.rbiProgess.Items.AddRange(New Object() {"20", "40", "60", "80", "100", "120", "140", "160", "180", "200"})
        Me.rbiProgess.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.rbiProgess.Name = "rbiProgess"
        '
        'RepositoryItemProgressBar2
        '
        Me.RepositoryItemProgressBar2.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RepositoryItemProgressBar2.Name = "RepositoryItemProgressBar2"
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Items.AddRange(New Object() {"10", "20", "30", "40", "50", "60", "70", "80", "90", "100", "110", "120", "130", "140", "150", "160", "170", "180", "190", "200"})
        Me.RepositoryItemComboBox1.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'RepositoryItemZoomTrackBar1
        '
        Me.RepositoryItemZoomTrackBar1.LargeChange = 50
        Me.RepositoryItemZoomTrackBar1.LookAndFeel.SkinName = "Office 2010 Blue"
        Me.RepositoryItemZoomTrackBar1.Maximum = 190
        Me.RepositoryItemZoomTrackBar1.Middle = 5
        Me.RepositoryItemZoomTrackBar1.Minimum = 10
        Me.RepositoryItemZoomTrackBar1.Name = "RepositoryItemZoomTrackBar1"
        Me.RepositoryItemZoomTrackBar1.ScrollThumbStyle = DevExpress.XtraEditors.Repository.ScrollThumbStyle.ArrowDownRight
        Me.RepositoryItemZoomTrackBar1.SmallChange = 10
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.sbFileName)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 668)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1184, 32)
        '
        'ClientPanel
        '
        Me.ClientPanel.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ClientPanel.Controls.Add(Me.SS1)
        Me.ClientPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ClientPanel.Location = New System.Drawing.Point(0, 145)
        Me.ClientPanel.Name = "ClientPanel"
        Me.ClientPanel.Size = New System.Drawing.Size(1184, 523)
        Me.ClientPanel.TabIndex = 2
        '
        'SS1
        '
        Me.SS1.AccessibleDescription = ""
        Me.SS1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SS1.Location = New System.Drawing.Point(0, 0)
        Me.SS1.Name = "SS1"
        Me.SS1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.SS1_Sheet1})
        Me.SS1.Size = New System.Drawing.Size(1184, 523)
        Me.SS1.TabIndex = 0
        '
        'SS1_Sheet1
        '
        Me.SS1_Sheet1.Reset()
        Me.SS1_Sheet1.SheetName = "Sheet1"
        '
        'OpenDialog
        '
        Me.OpenDialog.FileName = "OpenFileDialog1"
        '
        'rbProgress
        '
        Me.rbProgress.Edit = Me.rbiProgess
        Me.rbProgress.Id = 26
        Me.rbProgress.Name = "rbProgress"
        '
        'BarEditItem2
        '
        Me.BarEditItem2.Edit = Me.rbiProgess
        Me.BarEditItem2.Id = 26
        Me.BarEditItem2.Name = "BarEditItem2"
        '
        'ImageActions
        '
        Me.ImageActions.ImageStream = CType(resources.GetObject("ImageActions.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageActions.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageActions.Images.SetKeyName(0, "Diamond_Black_32.png")
        Me.ImageActions.Images.SetKeyName(1, "Diamond_Blue_32.png")
        Me.ImageActions.Images.SetKeyName(2, "Diamond_Green_32.png")
        Me.ImageActions.Images.SetKeyName(3, "Diamond_Gray_32.png")
        Me.ImageActions.Images.SetKeyName(4, "Diamond_Red_32.png")
        Me.ImageActions.Images.SetKeyName(5, "Diamond_Yellow_32.png")
        Me.ImageActions.Images.SetKeyName(6, "bullet_ball_black32.png")
        Me.ImageActions.Images.SetKeyName(7, "bullet_ball_blue32.png")
        Me.ImageActions.Images.SetKeyName(8, "bullet_ball_greem32.png")
        Me.ImageActions.Images.SetKeyName(9, "bullet_ball_grey32.png")
        Me.ImageActions.Images.SetKeyName(10, "bullet_ball_red32.png")
        Me.ImageActions.Images.SetKeyName(11, "bullet_ball_yellow32.png")
        Me.ImageActions.Images.SetKeyName(12, "bullet_square_black32.png")
        Me.ImageActions.Images.SetKeyName(13, "bullet_square_blue32.png")
        Me.ImageActions.Images.SetKeyName(14, "bullet_square_green32.png")
        Me.ImageActions.Images.SetKeyName(15, "bullet_square_grey32.png")
        Me.ImageActions.Images.SetKeyName(16, "bullet_square_red32.png")
        Me.ImageActions.Images.SetKeyName(17, "bullet_square_yellow32.png")
        Me.ImageActions.Images.SetKeyName(18, "bullet_triangle_black_down32.png")
        Me.ImageActions.Images.SetKeyName(19, "bullet_triangle_blue_down32.png")
        Me.ImageActions.Images.SetKeyName(20, "bullet_triangle_green_down32.png")
        Me.ImageActions.Images.SetKeyName(21, "bullet_triangle_grey_down32.png")
        Me.ImageActions.Images.SetKeyName(22, "bullet_triangle_red_down32.png")
        Me.ImageActions.Images.SetKeyName(23, "bullet_triangle_yellow_down32.png")
        Me.ImageActions.Images.SetKeyName(24, "bullet_triangle_black_up.png")
        Me.ImageActions.Images.SetKeyName(25, "bullet_triangle_blue_up.png")
        Me.ImageActions.Images.SetKeyName(26, "bullet_triangle_green_up32.png")
        Me.ImageActions.Images.SetKeyName(27, "bullet_triangle_grey_up32.png")
        Me.ImageActions.Images.SetKeyName(28, "bullet_triangle_red_up32.png")
        Me.ImageActions.Images.SetKeyName(29, "star_black.png")
        Me.ImageActions.Images.SetKeyName(30, "star_blue.png")
        Me.ImageActions.Images.SetKeyName(31, "star_green.png")
        Me.ImageActions.Images.SetKeyName(32, "star_grey.png")
        Me.ImageActions.Images.SetKeyName(33, "star_red.png")
        Me.ImageActions.Images.SetKeyName(34, "star_yellow.png")
        Me.ImageActions.Images.SetKeyName(35, "airplane.png")
        Me.ImageActions.Images.SetKeyName(36, "alarmclock.png")
        Me.ImageActions.Images.SetKeyName(37, "book_blue.png")
        Me.ImageActions.Images.SetKeyName(38, "book_red.png")
        Me.ImageActions.Images.SetKeyName(39, "box.png")
        Me.ImageActions.Images.SetKeyName(40, "brush2.png")
        Me.ImageActions.Images.SetKeyName(41, "check2.png")
        Me.ImageActions.Images.SetKeyName(42, "clock.png")
        Me.ImageActions.Images.SetKeyName(43, "compasses.png")
        Me.ImageActions.Images.SetKeyName(44, "document_notebook.png")
        Me.ImageActions.Images.SetKeyName(45, "drawing_utensils.png")
        Me.ImageActions.Images.SetKeyName(46, "contract.png")
        Me.ImageActions.Images.SetKeyName(47, "dude4.png")
        Me.ImageActions.Images.SetKeyName(48, "factory.png")
        Me.ImageActions.Images.SetKeyName(49, "form_green.png")
        Me.ImageActions.Images.SetKeyName(50, "form_red.png")
        Me.ImageActions.Images.SetKeyName(51, "forklifter.png")
        Me.ImageActions.Images.SetKeyName(52, "gears.png")
        Me.ImageActions.Images.SetKeyName(53, "hammer2.png")
        Me.ImageActions.Images.SetKeyName(54, "lightbulb_on.png")
        Me.ImageActions.Images.SetKeyName(55, "nut_and_bolt.png")
        Me.ImageActions.Images.SetKeyName(56, "heart.png")
        Me.ImageActions.Images.SetKeyName(57, "palm.png")
        Me.ImageActions.Images.SetKeyName(58, "pencil.png")
        Me.ImageActions.Images.SetKeyName(59, "tractor_green.png")
        Me.ImageActions.Images.SetKeyName(60, "truck_red.png")
        Me.ImageActions.Images.SetKeyName(61, "teacher.png")
        Me.ImageActions.Images.SetKeyName(62, "users1.png")
        Me.ImageActions.Images.SetKeyName(63, "worker.png")
        Me.ImageActions.Images.SetKeyName(64, "wrench.png")
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Office 2010 Blue"
        '
        'ProjectDesigner
        '
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.[False]
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1184, 700)
        Me.Controls.Add(Me.ClientPanel)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "ProjectDesigner"
        Me.Ribbon = Me.RibbonControl
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Project Planner"
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RibbonControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sbiProgress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.rbiProgess, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemZoomTrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ClientPanel, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ClientPanel.ResumeLayout(False)
        CType(Me.SS1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SS1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents ClientPanel As DevExpress.XtraEditors.PanelControl
    Friend WithEvents ImagesSmall As System.Windows.Forms.ImageList
    Friend WithEvents ImagesLarge As System.Windows.Forms.ImageList
    Friend WithEvents ApplicationMenu1 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Friend WithEvents rbProgress As DevExpress.XtraBars.BarEditItem
    Friend WithEvents BarEditItem2 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents ImageActions As System.Windows.Forms.ImageList
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents SS1 As FarPoint.Win.Spread.FpSpread
    Friend WithEvents SS1_Sheet1 As FarPoint.Win.Spread.SheetView
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rbNewProject As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbProperties As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbEditTask As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDeleteTask As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmInsert As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbInsertTask As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbOpen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmPrint As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPrintPreview As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPrintSetup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbExit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmSaveAs As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbSaveAsProject As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbSaveAsExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbSaveHTML As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbSaveAsPDF As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmDaysOpts As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbViewDatePicker As DevExpress.XtraBars.BarCheckItem
    Friend WithEvents rbReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents BarEditItem1 As DevExpress.XtraBars.BarEditItem
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents sbProgress As DevExpress.XtraBars.BarEditItem
    Friend WithEvents sbiProgress As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents rbMoveTaskUp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbMoveTaskDown As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbZoomIn As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbZoomOut As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents RibbonPage1 As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents RibbonPageGroup1 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgPrintOptions As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup2 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonPageGroup4 As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgZoom As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rbiProgess As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemProgressBar2 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents RepositoryItemComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryItemZoomTrackBar1 As DevExpress.XtraEditors.Repository.RepositoryItemZoomTrackBar
    Friend WithEvents sbFileName As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents rmHelp As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbBrowseHelp As DevExpress.XtraBars.BarButtonItem

End Class
