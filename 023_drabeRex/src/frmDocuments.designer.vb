<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDocuments
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDocuments))
        Me.rgTree = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rbAddTopFolder = New DevExpress.XtraBars.BarButtonItem()
        Me.rbAddSubFolder = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDeleteFolder = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRenameFolder = New DevExpress.XtraBars.BarButtonItem()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.TreeView1 = New System.Windows.Forms.TreeView()
        Me.treeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.tileImages = New System.Windows.Forms.ImageList(Me.components)
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.RichEdit1 = New DevExpress.XtraRichEdit.RichEditControl()
        Me.RibbonControl = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.smallImages = New System.Windows.Forms.ImageList(Me.components)
        Me.rbAddNewDocument = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRefresh = New DevExpress.XtraBars.BarButtonItem()
        Me.rbViewDoc = New DevExpress.XtraBars.BarButtonItem()
        Me.rbEditDoc = New DevExpress.XtraBars.BarButtonItem()
        Me.rbDeleteDocument = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRenameDocument = New DevExpress.XtraBars.BarButtonItem()
        Me.rbClose = New DevExpress.XtraBars.BarButtonItem()
        Me.rbMoveFolder = New DevExpress.XtraBars.BarButtonItem()
        Me.lblSelected = New DevExpress.XtraBars.BarStaticItem()
        Me.rbMoveToRoot = New DevExpress.XtraBars.BarButtonItem()
        Me.largeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.pageDocuments = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgView = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgDocuments = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgExit = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.PictureEdit1 = New DevExpress.XtraEditors.PictureEdit()
        Me.bsDocs = New System.Windows.Forms.BindingSource()
        Me.MCMainDataSet = New drabeRex.MCMainDataSet()
        Me.TileControl = New DevExpress.XtraEditors.TileControl()
        Me.TileGroup2 = New DevExpress.XtraEditors.TileGroup()
        Me.PopupTreeMenu = New DevExpress.XtraBars.PopupMenu()
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog()
        Me.PopupDocsMenu = New DevExpress.XtraBars.PopupMenu()
        Me.taDocuments = New drabeRex.MCMainDataSetTableAdapters.DocumentsTableAdapter()
        CType((Me.DockManager1), System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType((Me.PanelControl2), System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType((Me.RibbonControl), System.ComponentModel.ISupportInitialize).BeginInit()
        CType((Me.PictureEdit1.Properties), System.ComponentModel.ISupportInitialize).BeginInit()
        CType((Me.bsDocs), System.ComponentModel.ISupportInitialize).BeginInit()
        CType((Me.MCMainDataSet), System.ComponentModel.ISupportInitialize).BeginInit()
        CType((Me.PopupTreeMenu), System.ComponentModel.ISupportInitialize).BeginInit()
        CType((Me.PopupDocsMenu), System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'rbDeleteFolder
        '
        Me.rbDeleteFolder.Caption = "Remove Folder"
        Me.rbDeleteFolder.Id = 4
        Me.rbDeleteFolder.ImageIndex = 4
        Me.rbDeleteFolder.LargeImageIndex = 9
        Me.rbDeleteFolder.Name = "rbDeleteFolder"
        '
        'rbRenameFolder
        '
        Me.rbRenameFolder.Caption = "Rename Folder"
        Me.rbRenameFolder.Id = 6
        Me.rbRenameFolder.ImageIndex = 7
        Me.rbRenameFolder.LargeImageIndex = 5
        Me.rbRenameFolder.Name = "rbRenameFolder"
        '
        'DockManager1
        '
        Me.DockManager1.Form = Me
        Me.DockManager1.RootPanels.AddRange(New DevExpress.XtraBars.Docking.DockPanel() {Me.DockPanel1})
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "DevExpress.XtraBars.StandaloneBarDockControl", "System.Windows.Forms.StatusBar", "System.Windows.Forms.MenuStrip", "System.Windows.Forms.StatusStrip", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.DockPanel1.ID = New System.Guid("beef488a-5eb9-4a20-b528-193f7bc5ad1b")
        Me.DockPanel1.Location = New System.Drawing.Point(0, 145)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(236, 200)
        Me.DockPanel1.Size = New System.Drawing.Size(236, 491)
        Me.DockPanel1.Text = "Documents Tree"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.TreeView1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 25)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(228, 462)
        Me.DockPanel1_Container.TabIndex = 0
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
        Me.TreeView1.Size = New System.Drawing.Size(228, 462)
        Me.TreeView1.StateImageList = Me.tileImages
        Me.TreeView1.TabIndex = 0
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
        'tileImages
        '
        Me.tileImages.ImageStream = CType(resources.GetObject("tileImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.tileImages.TransparentColor = System.Drawing.Color.Transparent
        Me.tileImages.Images.SetKeyName(0, "Text file 64h.png")
        Me.tileImages.Images.SetKeyName(1, "Picture 48h.png")
        Me.tileImages.Images.SetKeyName(2, "Link 48h.png")
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.RichEdit1)
        Me.PanelControl2.Controls.Add(Me.PictureEdit1)
        Me.PanelControl2.Location = New System.Drawing.Point(834, 402)
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(411, 304)
        Me.PanelControl2.TabIndex = 16
        '
        'RichEdit1
        '
        Me.RichEdit1.EnableToolTips = True
        Me.RichEdit1.Location = New System.Drawing.Point(195, 17)
        Me.RichEdit1.MenuManager = Me.RibbonControl
        Me.RichEdit1.Name = "RichEdit1"
        Me.RichEdit1.Options.CopyPaste.MaintainDocumentSectionSettings = False
        Me.RichEdit1.Options.Fields.UseCurrentCultureDateTimeFormat = False
        Me.RichEdit1.Options.MailMerge.KeepLastParagraph = False
        Me.RichEdit1.Size = New System.Drawing.Size(135, 92)
        Me.RichEdit1.TabIndex = 1
        Me.RichEdit1.TabStop = False
        '
        'RibbonControl
        '
        Me.RibbonControl.ExpandCollapseItem.Id = 0
        Me.RibbonControl.Images = Me.smallImages
        Me.RibbonControl.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl.ExpandCollapseItem, Me.rbAddTopFolder, Me.rbAddSubFolder, Me.rbAddNewDocument, Me.rbDeleteFolder, Me.rbRefresh, Me.rbRenameFolder, Me.rbViewDoc, Me.rbEditDoc, Me.rbDeleteDocument, Me.rbRenameDocument, Me.rbClose, Me.rbMoveFolder, Me.lblSelected, Me.rbMoveToRoot})
        Me.RibbonControl.LargeImages = Me.largeImages
        Me.RibbonControl.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl.MaxItemId = 15
        Me.RibbonControl.Name = "RibbonControl"
        Me.RibbonControl.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.pageDocuments})
        Me.RibbonControl.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl.Size = New System.Drawing.Size(1036, 145)
        Me.RibbonControl.StatusBar = Me.RibbonStatusBar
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
        '
        'rbAddNewDocument
        '
        Me.rbAddNewDocument.Caption = "Add Document"
        Me.rbAddNewDocument.Id = 3
        Me.rbAddNewDocument.ImageIndex = 2
        Me.rbAddNewDocument.LargeImageIndex = 4
        Me.rbAddNewDocument.Name = "rbAddNewDocument"
        '
        'rbRefresh
        '
        Me.rbRefresh.Caption = "Reload Tree"
        Me.rbRefresh.Id = 5
        Me.rbRefresh.ImageIndex = 6
        Me.rbRefresh.Name = "rbRefresh"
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
        Me.rbClose.Caption = "Close Documents"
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
        'lblSelected
        '
        Me.lblSelected.Id = 13
        Me.lblSelected.Name = "lblSelected"
        Me.lblSelected.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'rbMoveToRoot
        '
        Me.rbMoveToRoot.Caption = "Move Folder to Root (Top Level)"
        Me.rbMoveToRoot.Id = 14
        Me.rbMoveToRoot.ImageIndex = 12
        Me.rbMoveToRoot.LargeImageIndex = 14
        Me.rbMoveToRoot.Name = "rbMoveToRoot"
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
        '
        'pageDocuments
        '
        Me.pageDocuments.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgView, Me.rgDocuments, Me.rgTree, Me.rgExit})
        Me.pageDocuments.Name = "pageDocuments"
        Me.pageDocuments.Text = "Documents"
        '
        'rgView
        '
        Me.rgView.ItemLinks.Add(Me.rbViewDoc)
        Me.rgView.Name = "rgView"
        Me.rgView.ShowCaptionButton = False
        Me.rgView.Text = "View"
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
        'rgExit
        '
        Me.rgExit.ItemLinks.Add(Me.rbClose)
        Me.rgExit.Name = "rgExit"
        Me.rgExit.ShowCaptionButton = False
        Me.rgExit.Text = "Exit"
        '
        'RibbonStatusBar
        '
        Me.RibbonStatusBar.ItemLinks.Add(Me.lblSelected)
        Me.RibbonStatusBar.Location = New System.Drawing.Point(0, 636)
        Me.RibbonStatusBar.Name = "RibbonStatusBar"
        Me.RibbonStatusBar.Ribbon = Me.RibbonControl
        Me.RibbonStatusBar.Size = New System.Drawing.Size(1036, 32)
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
        Me.bsDocs.DataMember = "Documents"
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
        Me.TileControl.Location = New System.Drawing.Point(236, 145)
        Me.TileControl.Name = "TileControl"
        Me.TileControl.ScrollMode = DevExpress.XtraEditors.TileControlScrollMode.ScrollBar
        Me.TileControl.Size = New System.Drawing.Size(800, 491)
        Me.TileControl.TabIndex = 15
        Me.TileControl.Text = "TileControl1"
        '
        'TileGroup2
        '
        Me.TileGroup2.Name = "TileGroup2"
        Me.TileGroup2.Text = Nothing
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
        Me.PopupTreeMenu.Ribbon = Me.RibbonControl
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
        Me.PopupDocsMenu.Ribbon = Me.RibbonControl
        '
        'taDocuments
        '
        Me.taDocuments.ClearBeforeFill = True
        '
        'frmDocuments
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1036, 668)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.TileControl)
        Me.Controls.Add(Me.DockPanel1)
        Me.Controls.Add(Me.RibbonStatusBar)
        Me.Controls.Add(Me.RibbonControl)
        Me.Name = "frmDocuments"
        Me.Ribbon = Me.RibbonControl
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.StatusBar = Me.RibbonStatusBar
        Me.Text = "Documents"
        CType((Me.DockManager1), System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType((Me.PanelControl2), System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        CType((Me.RibbonControl), System.ComponentModel.ISupportInitialize).EndInit()
        CType((Me.PictureEdit1.Properties), System.ComponentModel.ISupportInitialize).EndInit()
        CType((Me.bsDocs), System.ComponentModel.ISupportInitialize).EndInit()
        CType((Me.MCMainDataSet), System.ComponentModel.ISupportInitialize).EndInit()
        CType((Me.PopupTreeMenu), System.ComponentModel.ISupportInitialize).EndInit()
        CType((Me.PopupDocsMenu), System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents rgTree As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rbAddTopFolder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbAddSubFolder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDeleteFolder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRenameFolder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents RichEdit1 As DevExpress.XtraRichEdit.RichEditControl
    Friend WithEvents RibbonControl As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents smallImages As System.Windows.Forms.ImageList
    Friend WithEvents rbAddNewDocument As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRefresh As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbViewDoc As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbEditDoc As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDeleteDocument As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRenameDocument As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbMoveFolder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblSelected As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents rbMoveToRoot As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents largeImages As System.Windows.Forms.ImageList
    Friend WithEvents pageDocuments As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rgView As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgDocuments As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgExit As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents PictureEdit1 As DevExpress.XtraEditors.PictureEdit
    Friend WithEvents bsDocs As System.Windows.Forms.BindingSource
    Friend WithEvents TileControl As DevExpress.XtraEditors.TileControl
    Friend WithEvents TileGroup2 As DevExpress.XtraEditors.TileGroup
    Friend WithEvents tileImages As System.Windows.Forms.ImageList
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents treeImages As System.Windows.Forms.ImageList
    Friend WithEvents PopupTreeMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents PopupDocsMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents MCMainDataSet As drabeRex.MCMainDataSet
    Friend WithEvents taDocuments As drabeRex.MCMainDataSetTableAdapters.DocumentsTableAdapter
End Class
