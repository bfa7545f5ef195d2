<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMainProcedures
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMainProcedures))
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.smallImages = New System.Windows.Forms.ImageList()
        Me.rbAddTopFolder = New DevExpress.XtraBars.BarButtonItem()
        Me.rbAddSubFolder = New DevExpress.XtraBars.BarButtonItem()
        Me.rbAddNewDocument = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDeleteFolder = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRenameFolder = New DevExpress.XtraBars.BarButtonItem()
        Me.rbViewDoc = New DevExpress.XtraBars.BarButtonItem()
        Me.rbEditDoc = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDeleteDocument = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRenameDocument = New DevExpress.XtraBars.BarButtonItem()
        Me.rbClose = New DevExpress.XtraBars.BarButtonItem()
        Me.rbMoveFolder = New DevExpress.XtraBars.BarButtonItem()
        Me.rbMoveToRoot = New DevExpress.XtraBars.BarButtonItem()
        Me.rbFindDoc = New DevExpress.XtraBars.BarButtonItem()
        Me.lblSelDoc = New DevExpress.XtraBars.BarStaticItem()
        Me.rbPDFViewer = New DevExpress.XtraBars.BarButtonItem()
        Me.rmHelp = New DevExpress.XtraBars.BarSubItem()
        Me.rbHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.rbBrowseHelp = New DevExpress.XtraBars.BarButtonItem()
        Me.largeImages = New System.Windows.Forms.ImageList()
        Me.pageViewDocuments = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgViewDocuments = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgPDF = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgSearch = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgExitProcedures = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pageEditDocuments = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgView = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgEditSearch = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgDocuments = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgTree = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgExit = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.treeImages = New System.Windows.Forms.ImageList()
        Me.PopupTreeMenu = New DevExpress.XtraBars.PopupMenu()
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog()
        Me.PopupDocsMenu = New DevExpress.XtraBars.PopupMenu()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.RichEdit1 = New DevExpress.XtraRichEdit.RichEditControl()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.bsDocs = New System.Windows.Forms.BindingSource()
        Me.MCMainDataSet = New Procedures.MCMainDataSet()
        Me.TileControl = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup2 = New DevExpress.XtraEditors.TileGroup()
        Me.tileImages = New System.Windows.Forms.ImageList()
        Me.rpageView = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgViewDoc = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.BarButtonItem1 = New DevExpress.XtraBars.BarButtonItem()
        Me.rgViewFind = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rbSearch = New DevExpress.XtraBars.BarButtonItem()
        Me.rgViewViews = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rbViews = New DevExpress.XtraBars.BarSubItem()
        Me.rbViewLargeIcons = New DevExpress.XtraBars.BarButtonItem()
        Me.rbViewSmallIcons = New DevExpress.XtraBars.BarButtonItem()
        Me.rbViewList = New DevExpress.XtraBars.BarButtonItem()
        Me.rbViewTitle = New DevExpress.XtraBars.BarButtonItem()
        Me.rgViewExit = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rbCloseModule = New DevExpress.XtraBars.BarButtonItem()
        Me.rpageEdit = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgVewEdit = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rbOpenProcedure = New DevExpress.XtraBars.BarButtonItem()
        Me.rgCreate = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rbNewGroup = New DevExpress.XtraBars.BarButtonItem()
        Me.rbNewSubGroup = New DevExpress.XtraBars.BarButtonItem()
        Me.rbNewProcedure = New DevExpress.XtraBars.BarButtonItem()
        Me.rgRemove = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rbDeleteGroup = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDeleteSubGroup = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDeleteProcedure = New DevExpress.XtraBars.BarButtonItem()
        Me.rgFind = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgListViews = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.taProcedures = New Procedures.MCMainDataSetTableAdapters.ProceduresTableAdapter()
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupTreeMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupDocsMenu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bsDocs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.smallImages
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.rbAddTopFolder, Me.rbAddSubFolder, Me.rbAddNewDocument, Me.rbDeleteFolder, Me.rbRefresh, Me.rbRenameFolder, Me.rbViewDoc, Me.rbEditDoc, Me.rbDeleteDocument, Me.rbRenameDocument, Me.rbClose, Me.rbMoveFolder, Me.rbMoveToRoot, Me.rbFindDoc, Me.lblSelDoc, Me.rbPDFViewer, Me.rmHelp, Me.rbHelp, Me.rbBrowseHelp})
        Me.RibbonControl1.LargeImages = Me.largeImages
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 1
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.PageHeaderItemLinks.Add(Me.rmHelp)
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.pageViewDocuments, Me.pageEditDocuments})
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.Size = New System.Drawing.Size(1253, 145)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'smallImages
        '
        Me.smallImages.ImageStream = CType(resources.GetObject("smallImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.smallImages.TransparentColor = System.Drawing.Color.Transparent
        Me.smallImages.Images.SetKeyName(0, "treenode_add_main16_h.ico")
        Me.smallImages.Images.SetKeyName(1, "Add_Sub16h.ico")
        Me.smallImages.Images.SetKeyName(2, "document_text16h.png")
        Me.smallImages.Images.SetKeyName(3, "document_delete16h.png")
        Me.smallImages.Images.SetKeyName(4, "folder_delete16h.png")
        Me.smallImages.Images.SetKeyName(5, "document_edit16h.png")
        Me.smallImages.Images.SetKeyName(6, "Reload_16h.png")
        Me.smallImages.Images.SetKeyName(7, "Rename16h.ico")
        Me.smallImages.Images.SetKeyName(8, "view16h.png")
        Me.smallImages.Images.SetKeyName(9, "document_edit16h.png")
        Me.smallImages.Images.SetKeyName(10, "delete2_16h.png")
        Me.smallImages.Images.SetKeyName(11, "MoveToFolder16h.png")
        Me.smallImages.Images.SetKeyName(12, "tree root16_h.ico")
        Me.smallImages.Images.SetKeyName(13, "_Help_16h.png")
        Me.smallImages.Images.SetKeyName(14, "_Help16h.png")
        '
        'rbAddTopFolder
        '
        Me.rbAddTopFolder.Caption = "Add Top Folder"
        Me.rbAddTopFolder.Id = 1
        Me.rbAddTopFolder.ImageIndex = 0
        Me.rbAddTopFolder.LargeImageIndex = 7
        Me.rbAddTopFolder.Name = "rbAddTopFolder"
        '
        'rbAddSubFolder
        '
        Me.rbAddSubFolder.Caption = "Add Sub Folder"
        Me.rbAddSubFolder.Id = 2
        Me.rbAddSubFolder.ImageIndex = 1
        Me.rbAddSubFolder.LargeImageIndex = 8
        Me.rbAddSubFolder.Name = "rbAddSubFolder"
        '
        'rbAddNewDocument
        '
        Me.rbAddNewDocument.Caption = "Add Document"
        Me.rbAddNewDocument.Id = 3
        Me.rbAddNewDocument.ImageIndex = 2
        Me.rbAddNewDocument.LargeImageIndex = 4
        Me.rbAddNewDocument.Name = "rbAddNewDocument"
        '
        'rbDeleteFolder
        '
        Me.rbDeleteFolder.Caption = "Remove Folder"
        Me.rbDeleteFolder.Id = 4
        Me.rbDeleteFolder.ImageIndex = 4
        Me.rbDeleteFolder.LargeImageIndex = 9
        Me.rbDeleteFolder.Name = "rbDeleteFolder"
        '
        'rbRefresh
        '
        Me.rbRefresh.Caption = "Reload Tree"
        Me.rbRefresh.Id = 5
        Me.rbRefresh.ImageIndex = 6
        Me.rbRefresh.Name = "rbRefresh"
        '
        'rbRenameFolder
        '
        Me.rbRenameFolder.Caption = "Rename Folder"
        Me.rbRenameFolder.Id = 6
        Me.rbRenameFolder.ImageIndex = 7
        Me.rbRenameFolder.LargeImageIndex = 5
        Me.rbRenameFolder.Name = "rbRenameFolder"
        '
        'rbViewDoc
        '
        Me.rbViewDoc.Caption = "View Document"
        Me.rbViewDoc.Id = 7
        Me.rbViewDoc.ImageIndex = 8
        Me.rbViewDoc.LargeImageIndex = 3
        Me.rbViewDoc.Name = "rbViewDoc"
        '
        'rbEditDoc
        '
        Me.rbEditDoc.Caption = "Edit Document"
        Me.rbEditDoc.Id = 8
        Me.rbEditDoc.ImageIndex = 9
        Me.rbEditDoc.LargeImageIndex = 11
        Me.rbEditDoc.Name = "rbEditDoc"
        '
        'rbDeleteDocument
        '
        Me.rbDeleteDocument.Caption = "Delete Document"
        Me.rbDeleteDocument.Id = 9
        Me.rbDeleteDocument.ImageIndex = 10
        Me.rbDeleteDocument.LargeImageIndex = 10
        Me.rbDeleteDocument.Name = "rbDeleteDocument"
        '
        'rbRenameDocument
        '
        Me.rbRenameDocument.Caption = "Rename Document"
        Me.rbRenameDocument.Id = 10
        Me.rbRenameDocument.ImageIndex = 7
        Me.rbRenameDocument.LargeImageIndex = 6
        Me.rbRenameDocument.Name = "rbRenameDocument"
        '
        'rbClose
        '
        Me.rbClose.Caption = "Close Procedures"
        Me.rbClose.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbClose.Id = 11
        Me.rbClose.LargeImageIndex = 12
        Me.rbClose.Name = "rbClose"
        '
        'rbMoveFolder
        '
        Me.rbMoveFolder.Caption = "Move to Folder"
        Me.rbMoveFolder.Id = 12
        Me.rbMoveFolder.ImageIndex = 11
        Me.rbMoveFolder.LargeImageIndex = 13
        Me.rbMoveFolder.Name = "rbMoveFolder"
        '
        'rbMoveToRoot
        '
        Me.rbMoveToRoot.Caption = "Move Folder to Root (Top Level)"
        Me.rbMoveToRoot.Id = 14
        Me.rbMoveToRoot.ImageIndex = 12
        Me.rbMoveToRoot.LargeImageIndex = 14
        Me.rbMoveToRoot.Name = "rbMoveToRoot"
        '
        'rbFindDoc
        '
        Me.rbFindDoc.Caption = "Search"
        Me.rbFindDoc.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbFindDoc.Id = 15
        Me.rbFindDoc.LargeImageIndex = 16
        Me.rbFindDoc.Name = "rbFindDoc"
        '
        'lblSelDoc
        '
        Me.lblSelDoc.Caption = "No Item Selected"
        Me.lblSelDoc.Id = 16
        Me.lblSelDoc.Name = "lblSelDoc"
        Me.lblSelDoc.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'rbPDFViewer
        '
        Me.rbPDFViewer.Caption = "PDF Viewer"
        Me.rbPDFViewer.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbPDFViewer.Id = 17
        Me.rbPDFViewer.LargeImageIndex = 17
        Me.rbPDFViewer.Name = "rbPDFViewer"
        '
        'rmHelp
        '
        Me.rmHelp.Caption = "Help"
        Me.rmHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rmHelp.Id = 18
        Me.rmHelp.ImageIndex = 13
        Me.rmHelp.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbHelp), New DevExpress.XtraBars.LinkPersistInfo(Me.rbBrowseHelp)})
        Me.rmHelp.Name = "rmHelp"
        '
        'rbHelp
        '
        Me.rbHelp.Caption = "Module Help"
        Me.rbHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbHelp.Id = 19
        Me.rbHelp.ImageIndex = 13
        Me.rbHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut(System.Windows.Forms.Keys.F1)
        Me.rbHelp.Name = "rbHelp"
        '
        'rbBrowseHelp
        '
        Me.rbBrowseHelp.Caption = "Browse Help Files"
        Me.rbBrowseHelp.CategoryGuid = New System.Guid("6ffddb2b-9015-4d97-a4c1-91613e0ef537")
        Me.rbBrowseHelp.Id = 20
        Me.rbBrowseHelp.ImageIndex = 14
        Me.rbBrowseHelp.ItemShortcut = New DevExpress.XtraBars.BarShortcut((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F1))
        Me.rbBrowseHelp.Name = "rbBrowseHelp"
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "Document_Designer32h.png")
        Me.largeImages.Images.SetKeyName(1, "photo_portrait_32h.png")
        Me.largeImages.Images.SetKeyName(2, "link_32h.png")
        Me.largeImages.Images.SetKeyName(3, "Preview Doc 32h.png")
        Me.largeImages.Images.SetKeyName(4, "Doc Create 32h.png")
        Me.largeImages.Images.SetKeyName(5, "Rename32h.ico")
        Me.largeImages.Images.SetKeyName(6, "Rename document 32h.png")
        Me.largeImages.Images.SetKeyName(7, "treenode_add32h.ico")
        Me.largeImages.Images.SetKeyName(8, "treenode_Sub_add32h.ico")
        Me.largeImages.Images.SetKeyName(9, "folder_delete32h.png")
        Me.largeImages.Images.SetKeyName(10, "Doc Delete 32h.png")
        Me.largeImages.Images.SetKeyName(11, "Edit document 32h.png")
        Me.largeImages.Images.SetKeyName(12, "Close2_32h.png")
        Me.largeImages.Images.SetKeyName(13, "MoveToFolder32h.png")
        Me.largeImages.Images.SetKeyName(14, "tree root32_h.ico")
        Me.largeImages.Images.SetKeyName(15, "Treenode_delete32h.ico")
        Me.largeImages.Images.SetKeyName(16, "document_find32.ico")
        Me.largeImages.Images.SetKeyName(17, "PDFViewer32h.png")
        '
        'pageViewDocuments
        '
        Me.pageViewDocuments.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgViewDocuments, Me.rgPDF, Me.rgSearch, Me.rgExitProcedures})
        Me.pageViewDocuments.Name = "pageViewDocuments"
        Me.pageViewDocuments.Text = "View Documents"
        '
        'rgViewDocuments
        '
        Me.rgViewDocuments.ItemLinks.Add(Me.rbViewDoc)
        Me.rgViewDocuments.Name = "rgViewDocuments"
        Me.rgViewDocuments.ShowCaptionButton = False
        Me.rgViewDocuments.Text = "View"
        '
        'rgPDF
        '
        Me.rgPDF.ItemLinks.Add(Me.rbPDFViewer)
        Me.rgPDF.Name = "rgPDF"
        Me.rgPDF.ShowCaptionButton = False
        Me.rgPDF.Text = "PDF"
        Me.rgPDF.Visible = False
        '
        'rgSearch
        '
        Me.rgSearch.ItemLinks.Add(Me.rbFindDoc)
        Me.rgSearch.Name = "rgSearch"
        Me.rgSearch.ShowCaptionButton = False
        Me.rgSearch.Text = "Find"
        '
        'rgExitProcedures
        '
        Me.rgExitProcedures.ItemLinks.Add(Me.rbClose)
        Me.rgExitProcedures.Name = "rgExitProcedures"
        Me.rgExitProcedures.ShowCaptionButton = False
        Me.rgExitProcedures.Text = "Exit"
        '
        'pageEditDocuments
        '
        Me.pageEditDocuments.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgView, Me.rgEditSearch, Me.rgDocuments, Me.rgTree, Me.rgExit})
        Me.pageEditDocuments.Name = "pageEditDocuments"
        Me.pageEditDocuments.Text = "Edit Documents"
        '
        'rgView
        '
        Me.rgView.ItemLinks.Add(Me.rbViewDoc)
        Me.rgView.Name = "rgView"
        Me.rgView.ShowCaptionButton = False
        Me.rgView.Text = "View"
        '
        'rgEditSearch
        '
        Me.rgEditSearch.ItemLinks.Add(Me.rbFindDoc)
        Me.rgEditSearch.Name = "rgEditSearch"
        Me.rgEditSearch.ShowCaptionButton = False
        Me.rgEditSearch.Text = "Find"
        '
        'rgDocuments
        '
        Me.rgDocuments.ItemLinks.Add(Me.rbAddNewDocument)
        Me.rgDocuments.ItemLinks.Add(Me.rbEditDoc)
        Me.rgDocuments.ItemLinks.Add(Me.rbMoveFolder)
        Me.rgDocuments.ItemLinks.Add(Me.rbDeleteDocument)
        Me.rgDocuments.ItemLinks.Add(Me.rbRenameDocument)
        Me.rgDocuments.Name = "rgDocuments"
        Me.rgDocuments.ShowCaptionButton = False
        Me.rgDocuments.Text = "Documents"
        '
        'rgTree
        '
        Me.rgTree.ItemLinks.Add(Me.rbAddTopFolder)
        Me.rgTree.ItemLinks.Add(Me.rbAddSubFolder)
        Me.rgTree.ItemLinks.Add(Me.rbDeleteFolder)
        Me.rgTree.ItemLinks.Add(Me.rbRenameFolder)
        Me.rgTree.Name = "rgTree"
        Me.rgTree.ShowCaptionButton = False
        Me.rgTree.Text = "Document Tree"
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
        Me.RibbonStatusBar1.ItemLinks.Add(Me.lblSelDoc)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 673)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1253, 32)
        '
        'treeImages
        '
        Me.treeImages.ImageStream = CType(resources.GetObject("treeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.treeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.treeImages.Images.SetKeyName(0, "Closed folder 16h.png")
        Me.treeImages.Images.SetKeyName(1, "Open file 16h.png")
        Me.treeImages.Images.SetKeyName(2, "text_16h.png")
        Me.treeImages.Images.SetKeyName(3, "arrow_right_green16h.ico")
        '
        'PopupTreeMenu
        '
        Me.PopupTreeMenu.ItemLinks.Add(Me.rbAddTopFolder)
        Me.PopupTreeMenu.ItemLinks.Add(Me.rbAddSubFolder)
        Me.PopupTreeMenu.ItemLinks.Add(Me.rbAddNewDocument)
        Me.PopupTreeMenu.ItemLinks.Add(Me.rbDeleteFolder)
        Me.PopupTreeMenu.ItemLinks.Add(Me.rbRefresh, True)
        Me.PopupTreeMenu.ItemLinks.Add(Me.rbRenameFolder)
        Me.PopupTreeMenu.ItemLinks.Add(Me.rbMoveToRoot)
        Me.PopupTreeMenu.Name = "PopupTreeMenu"
        Me.PopupTreeMenu.Ribbon = Me.RibbonControl1
        '
        'OpenDialog
        '
        Me.OpenDialog.FileName = "OpenFileDialog1"
        '
        'PopupDocsMenu
        '
        Me.PopupDocsMenu.ItemLinks.Add(Me.rbViewDoc)
        Me.PopupDocsMenu.ItemLinks.Add(Me.rbEditDoc)
        Me.PopupDocsMenu.ItemLinks.Add(Me.rbMoveFolder, True)
        Me.PopupDocsMenu.ItemLinks.Add(Me.rbRenameDocument, True)
        Me.PopupDocsMenu.ItemLinks.Add(Me.rbDeleteDocument, True)
        Me.PopupDocsMenu.Name = "PopupDocsMenu"
        Me.PopupDocsMenu.Ribbon = Me.RibbonControl1
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 145)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.TreeView1)
        Me.SplitContainerControl1.Panel1.Text = "Panel1"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.PanelControl2)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.TileControl)
        Me.SplitContainerControl1.Panel2.Text = "Panel2"
        Me.SplitContainerControl1.Size = New System.Drawing.Size(1253, 528)
        Me.SplitContainerControl1.SplitterPosition = 225
        Me.SplitContainerControl1.TabIndex = 4
        Me.SplitContainerControl1.Text = "SplitContainerControl1"
        '
        'TreeView1
        '
        Me.TreeView1.AllowDrop = True
        Me.TreeView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TreeView1.ImageIndex = 0
        Me.TreeView1.ImageList = Me.treeImages
        Me.TreeView1.Location = New System.Drawing.Point(0, 0)
        Me.TreeView1.Name = "TreeView1"
        Me.TreeView1.SelectedImageIndex = 0
        Me.TreeView1.Size = New System.Drawing.Size(225, 528)
        Me.TreeView1.TabIndex = 1
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.RichEdit1)
        Me.PanelControl2.Controls.Add(Me.PictureEdit1)
        Me.PanelControl2.Location = New System.Drawing.Point(765, 350)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(411, 179)
        Me.PanelControl2.TabIndex = 12
        '
        'RichEdit1
        '
        Me.RichEdit1.EnableToolTips = True
        Me.RichEdit1.Location = New System.Drawing.Point(195, 17)
        Me.RichEdit1.MenuManager = Me.RibbonControl1
        Me.RichEdit1.Name = "RichEdit1"
        Me.RichEdit1.Options.CopyPaste.MaintainDocumentSectionSettings = False
        Me.RichEdit1.Options.Fields.UseCurrentCultureDateTimeFormat = False
        Me.RichEdit1.Options.MailMerge.KeepLastParagraph = False
        Me.RichEdit1.Size = New System.Drawing.Size(135, 92)
        Me.RichEdit1.TabIndex = 1
        Me.RichEdit1.TabStop = False
        '
        'PictureEdit1
        '
        Me.PictureEdit1.DataBindings.Add(New System.Windows.Forms.Binding("Image", Me.bsDocs, "Picture", True))
        Me.PictureEdit1.Location = New System.Drawing.Point(40, 20)
        Me.PictureEdit1.Name = "PictureEdit1"
        Me.PictureEdit1.Size = New System.Drawing.Size(114, 90)
        Me.PictureEdit1.TabIndex = 0
        '
        'bsDocs
        '
        Me.bsDocs.DataMember = "Procedures"
        Me.bsDocs.DataSource = Me.MCMainDataSet
        '
        'MCMainDataSet
        '
        Me.MCMainDataSet.DataSetName = "MCMainDataSet"
        Me.MCMainDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'TileControl
        '
        Me.TileControl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TileControl.DragSize = New System.Drawing.Size(0, 0)
        Me.TileControl.Groups.Add(Me.TileGroup2)
        Me.TileControl.Images = Me.tileImages
        Me.TileControl.Location = New System.Drawing.Point(0, 0)
        Me.TileControl.Name = "TileControl"
        Me.TileControl.Padding = New System.Windows.Forms.Padding(18, 6, 18, 4)
        Me.TileControl.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollButtons
        Me.TileControl.Size = New System.Drawing.Size(1022, 528)
        Me.TileControl.TabIndex = 4
        Me.TileControl.Text = "TileControl1"
        '
        'TileGroup2
        '
        Me.TileGroup2.Name = "TileGroup2"
        Me.TileGroup2.Text = Nothing
        '
        'tileImages
        '
        Me.tileImages.ImageStream = CType(resources.GetObject("tileImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.tileImages.TransparentColor = System.Drawing.Color.Transparent
        Me.tileImages.Images.SetKeyName(0, "Text file 64h.png")
        Me.tileImages.Images.SetKeyName(1, "Picture 48h.png")
        Me.tileImages.Images.SetKeyName(2, "Link 48h.png")
        '
        'rpageView
        '
        Me.rpageView.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgViewDoc, Me.rgViewFind, Me.rgViewViews, Me.rgViewExit})
        Me.rpageView.Name = "rpageView"
        Me.rpageView.Text = "View"
        '
        'rgViewDoc
        '
        Me.rgViewDoc.ItemLinks.Add(Me.BarButtonItem1)
        Me.rgViewDoc.Name = "rgViewDoc"
        Me.rgViewDoc.ShowCaptionButton = False
        Me.rgViewDoc.Text = "View"
        '
        'BarButtonItem1
        '
        Me.BarButtonItem1.Caption = "View Procedure"
        Me.BarButtonItem1.Id = 16
        Me.BarButtonItem1.LargeImageIndex = 9
        Me.BarButtonItem1.Name = "BarButtonItem1"
        '
        'rgViewFind
        '
        Me.rgViewFind.ItemLinks.Add(Me.rbSearch)
        Me.rgViewFind.Name = "rgViewFind"
        Me.rgViewFind.ShowCaptionButton = False
        Me.rgViewFind.Text = "Find"
        '
        'rbSearch
        '
        Me.rbSearch.Caption = "Search"
        Me.rbSearch.Id = 8
        Me.rbSearch.LargeImageIndex = 8
        Me.rbSearch.Name = "rbSearch"
        '
        'rgViewViews
        '
        Me.rgViewViews.ItemLinks.Add(Me.rbViews)
        Me.rgViewViews.Name = "rgViewViews"
        Me.rgViewViews.ShowCaptionButton = False
        Me.rgViewViews.Text = "List Views"
        '
        'rbViews
        '
        Me.rbViews.Caption = "Views"
        Me.rbViews.Id = 9
        Me.rbViews.LargeImageIndex = 10
        Me.rbViews.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbViewLargeIcons), New DevExpress.XtraBars.LinkPersistInfo(Me.rbViewSmallIcons), New DevExpress.XtraBars.LinkPersistInfo(Me.rbViewList), New DevExpress.XtraBars.LinkPersistInfo(Me.rbViewTitle)})
        Me.rbViews.Name = "rbViews"
        '
        'rbViewLargeIcons
        '
        Me.rbViewLargeIcons.Caption = "Large Icons"
        Me.rbViewLargeIcons.Id = 11
        Me.rbViewLargeIcons.Name = "rbViewLargeIcons"
        '
        'rbViewSmallIcons
        '
        Me.rbViewSmallIcons.Caption = "Small Icons"
        Me.rbViewSmallIcons.Id = 12
        Me.rbViewSmallIcons.Name = "rbViewSmallIcons"
        '
        'rbViewList
        '
        Me.rbViewList.Caption = "List View"
        Me.rbViewList.Id = 13
        Me.rbViewList.Name = "rbViewList"
        '
        'rbViewTitle
        '
        Me.rbViewTitle.Caption = "Tile"
        Me.rbViewTitle.Id = 14
        Me.rbViewTitle.Name = "rbViewTitle"
        '
        'rgViewExit
        '
        Me.rgViewExit.ItemLinks.Add(Me.rbCloseModule)
        Me.rgViewExit.Name = "rgViewExit"
        Me.rgViewExit.ShowCaptionButton = False
        Me.rgViewExit.Text = "Exit"
        '
        'rbCloseModule
        '
        Me.rbCloseModule.Caption = "Close Module"
        Me.rbCloseModule.Id = 15
        Me.rbCloseModule.ImageIndex = 3
        Me.rbCloseModule.LargeImageIndex = 11
        Me.rbCloseModule.Name = "rbCloseModule"
        '
        'rpageEdit
        '
        Me.rpageEdit.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgVewEdit, Me.rgCreate, Me.rgRemove, Me.rgFind, Me.rgListViews})
        Me.rpageEdit.Name = "rpageEdit"
        Me.rpageEdit.Text = "Editing"
        '
        'rgVewEdit
        '
        Me.rgVewEdit.ItemLinks.Add(Me.rbOpenProcedure)
        Me.rgVewEdit.Name = "rgVewEdit"
        Me.rgVewEdit.ShowCaptionButton = False
        Me.rgVewEdit.Text = "View/Edit"
        '
        'rbOpenProcedure
        '
        Me.rbOpenProcedure.Caption = "Procedure"
        Me.rbOpenProcedure.Id = 1
        Me.rbOpenProcedure.LargeImageIndex = 12
        Me.rbOpenProcedure.Name = "rbOpenProcedure"
        '
        'rgCreate
        '
        Me.rgCreate.ItemLinks.Add(Me.rbNewGroup)
        Me.rgCreate.ItemLinks.Add(Me.rbNewSubGroup)
        Me.rgCreate.ItemLinks.Add(Me.rbNewProcedure)
        Me.rgCreate.Name = "rgCreate"
        Me.rgCreate.ShowCaptionButton = False
        Me.rgCreate.Text = "Create"
        '
        'rbNewGroup
        '
        Me.rbNewGroup.Caption = "New Group"
        Me.rbNewGroup.Id = 2
        Me.rbNewGroup.LargeImageIndex = 3
        Me.rbNewGroup.Name = "rbNewGroup"
        '
        'rbNewSubGroup
        '
        Me.rbNewSubGroup.Caption = "New Sub-Group"
        Me.rbNewSubGroup.Id = 3
        Me.rbNewSubGroup.LargeImageIndex = 2
        Me.rbNewSubGroup.Name = "rbNewSubGroup"
        '
        'rbNewProcedure
        '
        Me.rbNewProcedure.Caption = "New Procedure"
        Me.rbNewProcedure.Id = 4
        Me.rbNewProcedure.LargeImageIndex = 6
        Me.rbNewProcedure.Name = "rbNewProcedure"
        '
        'rgRemove
        '
        Me.rgRemove.ItemLinks.Add(Me.rbDeleteGroup)
        Me.rgRemove.ItemLinks.Add(Me.rbDeleteSubGroup)
        Me.rgRemove.ItemLinks.Add(Me.rbDeleteProcedure)
        Me.rgRemove.Name = "rgRemove"
        Me.rgRemove.ShowCaptionButton = False
        Me.rgRemove.Text = "Remove"
        '
        'rbDeleteGroup
        '
        Me.rbDeleteGroup.Caption = "Delete Group"
        Me.rbDeleteGroup.Id = 5
        Me.rbDeleteGroup.LargeImageIndex = 4
        Me.rbDeleteGroup.Name = "rbDeleteGroup"
        '
        'rbDeleteSubGroup
        '
        Me.rbDeleteSubGroup.Caption = "Delete Sub-Group"
        Me.rbDeleteSubGroup.Id = 6
        Me.rbDeleteSubGroup.LargeImageIndex = 5
        Me.rbDeleteSubGroup.Name = "rbDeleteSubGroup"
        '
        'rbDeleteProcedure
        '
        Me.rbDeleteProcedure.Caption = "Delete Procedure"
        Me.rbDeleteProcedure.Id = 7
        Me.rbDeleteProcedure.LargeImageIndex = 7
        Me.rbDeleteProcedure.Name = "rbDeleteProcedure"
        '
        'rgFind
        '
        Me.rgFind.ItemLinks.Add(Me.rbSearch)
        Me.rgFind.Name = "rgFind"
        Me.rgFind.ShowCaptionButton = False
        Me.rgFind.Text = "Find"
        '
        'rgListViews
        '
        Me.rgListViews.ItemLinks.Add(Me.rbViews)
        Me.rgListViews.Name = "rgListViews"
        Me.rgListViews.ShowCaptionButton = False
        Me.rgListViews.Text = "List Views"
        '
        'taProcedures
        '
        Me.taProcedures.ClearBeforeFill = True
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Office 2010 Blue"
        '
        'frmMainProcedures
        '
        Me.AllowFormGlass = DevExpress.Utils.DefaultBoolean.[False]
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1253, 705)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMainProcedures"
        Me.Ribbon = Me.RibbonControl1
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar1
        Me.Text = "Procedures and Solutions"
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupTreeMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupDocsMenu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType(Me.PictureEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bsDocs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MCMainDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rbAddTopFolder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbAddSubFolder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbAddNewDocument As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDeleteFolder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRenameFolder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbViewDoc As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbEditDoc As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDeleteDocument As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRenameDocument As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbMoveFolder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbMoveToRoot As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents largeImages As System.Windows.Forms.ImageList
    Friend WithEvents pageEditDocuments As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rgView As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgDocuments As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgTree As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgExit As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents treeImages As System.Windows.Forms.ImageList
    Friend WithEvents PopupTreeMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PopupDocsMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents rpageView As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rgViewDoc As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents BarButtonItem1 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgViewFind As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rbSearch As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgViewViews As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rbViews As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbViewLargeIcons As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbViewSmallIcons As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbViewList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbViewTitle As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgViewExit As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rbCloseModule As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpageEdit As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rgVewEdit As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rbOpenProcedure As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgCreate As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rbNewGroup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbNewSubGroup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbNewProcedure As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgRemove As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rbDeleteGroup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDeleteSubGroup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDeleteProcedure As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgFind As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgListViews As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents TileControl As DevExpress.XtraEditors.TileControl
    Friend WithEvents TileGroup2 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RichEdit1 As DevExpress.XtraRichEdit.RichEditControl
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents bsDocs As System.Windows.Forms.BindingSource
    Friend WithEvents MCMainDataSet As Procedures.MCMainDataSet
    Friend WithEvents taProcedures As Procedures.MCMainDataSetTableAdapters.ProceduresTableAdapter
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents pageViewDocuments As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rgViewDocuments As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgExitProcedures As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rbFindDoc As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgSearch As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents lblSelDoc As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents rgEditSearch As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents smallImages As System.Windows.Forms.ImageList
    Friend WithEvents tileImages As System.Windows.Forms.ImageList
    Friend WithEvents rbPDFViewer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgPDF As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rmHelp As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbBrowseHelp As DevExpress.XtraBars.BarButtonItem
End Class
