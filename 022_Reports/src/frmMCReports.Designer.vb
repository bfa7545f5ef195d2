<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMCReports
    Inherits System.Windows.Forms.Form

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
        Dim SplashScreenManager1 As DevExpress.XtraSplashScreen.SplashScreenManager = New DevExpress.XtraSplashScreen.SplashScreenManager(Me, GetType(SplashScreen1), True, True)
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMCReports))
        Me.largeImages = New System.Windows.Forms.ImageList()
        Me.mediumImages = New System.Windows.Forms.ImageList()
        Me.DefaultLookAndFeel1 = New DevExpress.LookAndFeel.DefaultLookAndFeel()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.NavBarControl1 = New DevExpress.XtraNavBar.NavBarControl()
        Me.barSpreadReports = New DevExpress.XtraNavBar.NavBarGroup()
        Me.nbSSPreview = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbSSOpenSetup = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbSSExportExcel = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbSSExportPDF = New DevExpress.XtraNavBar.NavBarItem()
        Me.barReports = New DevExpress.XtraNavBar.NavBarGroup()
        Me.nbSnapDataSource = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbSnapSaveAs = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbSnapExport = New DevExpress.XtraNavBar.NavBarItem()
        Me.barCharts = New DevExpress.XtraNavBar.NavBarGroup()
        Me.nbChartPreview = New DevExpress.XtraNavBar.NavBarItem()
        Me.nbChartExportPicture = New DevExpress.XtraNavBar.NavBarItem()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "Chart3Designer2.png")
        Me.largeImages.Images.SetKeyName(1, "TableDesign32.png")
        Me.largeImages.Images.SetKeyName(2, "ReportDesign32.png")
        Me.largeImages.Images.SetKeyName(3, "supervista_business_graphic_report_32.png")
        Me.largeImages.Images.SetKeyName(4, "vista_projectmanagment_general_reports_32.png")
        Me.largeImages.Images.SetKeyName(5, "realvista_accounting_spread_sheet_32.png")
        Me.largeImages.Images.SetKeyName(6, "line3d.png")
        '
        'mediumImages
        '
        Me.mediumImages.ImageStream = CType(resources.GetObject("mediumImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.mediumImages.TransparentColor = System.Drawing.Color.Transparent
        Me.mediumImages.Images.SetKeyName(0, "OpenFile_24x24h.png")
        Me.mediumImages.Images.SetKeyName(1, "Preview_24x24h.png")
        Me.mediumImages.Images.SetKeyName(2, "ExportToXLS_24x24h.png")
        Me.mediumImages.Images.SetKeyName(3, "ExportToPDF_24x24h.png")
        Me.mediumImages.Images.SetKeyName(4, "photo_scenery24h.png")
        Me.mediumImages.Images.SetKeyName(5, "PrintSetup24x24h.png")
        Me.mediumImages.Images.SetKeyName(6, "NewDataSource_24x24h.png")
        Me.mediumImages.Images.SetKeyName(7, "Export_24x24h.png")
        Me.mediumImages.Images.SetKeyName(8, "SaveAs_24x24h.png")
        '
        'DefaultLookAndFeel1
        '
        Me.DefaultLookAndFeel1.LookAndFeel.SkinName = "Office 2010 Blue"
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
        Me.DockPanel1.ID = New System.Guid("df9084db-b7a4-4457-889c-298076ffcb76")
        Me.DockPanel1.Location = New System.Drawing.Point(0, 0)
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.Options.ShowCloseButton = False
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(204, 200)
        Me.DockPanel1.Size = New System.Drawing.Size(204, 682)
        Me.DockPanel1.Text = "Navigation Options"
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.NavBarControl1)
        Me.DockPanel1_Container.Location = New System.Drawing.Point(4, 25)
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        Me.DockPanel1_Container.Size = New System.Drawing.Size(196, 653)
        Me.DockPanel1_Container.TabIndex = 0
        '
        'NavBarControl1
        '
        Me.NavBarControl1.ActiveGroup = Me.barSpreadReports
        Me.NavBarControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NavBarControl1.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.barSpreadReports, Me.barReports, Me.barCharts})
        Me.NavBarControl1.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.nbSSPreview, Me.nbSSExportPDF, Me.nbSSOpenSetup, Me.nbSSExportExcel, Me.nbChartPreview, Me.nbChartExportPicture, Me.nbSnapDataSource, Me.nbSnapSaveAs, Me.nbSnapExport})
        Me.NavBarControl1.LargeImages = Me.largeImages
        Me.NavBarControl1.Location = New System.Drawing.Point(0, 0)
        Me.NavBarControl1.Name = "NavBarControl1"
        Me.NavBarControl1.OptionsNavPane.ExpandedWidth = 196
        Me.NavBarControl1.Size = New System.Drawing.Size(196, 653)
        Me.NavBarControl1.SmallImages = Me.mediumImages
        Me.NavBarControl1.TabIndex = 1
        Me.NavBarControl1.Text = "NavBarControl1"
        Me.NavBarControl1.View = New DevExpress.XtraNavBar.ViewInfo.SkinNavigationPaneViewInfoRegistrator()
        '
        'barSpreadReports
        '
        Me.barSpreadReports.Caption = "Spreadsheet Reports"
        Me.barSpreadReports.Expanded = True
        Me.barSpreadReports.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbSSPreview), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbSSOpenSetup), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbSSExportExcel), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbSSExportPDF)})
        Me.barSpreadReports.LargeImageIndex = 1
        Me.barSpreadReports.Name = "barSpreadReports"
        '
        'nbSSPreview
        '
        Me.nbSSPreview.Caption = "Print Report - Setup"
        Me.nbSSPreview.Name = "nbSSPreview"
        Me.nbSSPreview.SmallImageIndex = 5
        '
        'nbSSOpenSetup
        '
        Me.nbSSOpenSetup.Caption = "Open Report Setup"
        Me.nbSSOpenSetup.Name = "nbSSOpenSetup"
        Me.nbSSOpenSetup.SmallImageIndex = 0
        Me.nbSSOpenSetup.Visible = False
        '
        'nbSSExportExcel
        '
        Me.nbSSExportExcel.Caption = "Export to Excel"
        Me.nbSSExportExcel.Name = "nbSSExportExcel"
        Me.nbSSExportExcel.SmallImageIndex = 2
        '
        'nbSSExportPDF
        '
        Me.nbSSExportPDF.Caption = "Export to PDF"
        Me.nbSSExportPDF.Name = "nbSSExportPDF"
        Me.nbSSExportPDF.SmallImageIndex = 3
        '
        'barReports
        '
        Me.barReports.Caption = "Snap Reports"
        Me.barReports.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbSnapDataSource), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbSnapSaveAs), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbSnapExport)})
        Me.barReports.LargeImageIndex = 2
        Me.barReports.Name = "barReports"
        '
        'nbSnapDataSource
        '
        Me.nbSnapDataSource.Caption = "Add New Data Source"
        Me.nbSnapDataSource.Name = "nbSnapDataSource"
        Me.nbSnapDataSource.SmallImageIndex = 6
        '
        'nbSnapSaveAs
        '
        Me.nbSnapSaveAs.Caption = "Save Report As"
        Me.nbSnapSaveAs.Name = "nbSnapSaveAs"
        Me.nbSnapSaveAs.SmallImageIndex = 8
        '
        'nbSnapExport
        '
        Me.nbSnapExport.Caption = "Export Report"
        Me.nbSnapExport.Name = "nbSnapExport"
        Me.nbSnapExport.SmallImageIndex = 7
        '
        'barCharts
        '
        Me.barCharts.Caption = "Charts and Graphics"
        Me.barCharts.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.nbChartPreview), New DevExpress.XtraNavBar.NavBarItemLink(Me.nbChartExportPicture)})
        Me.barCharts.LargeImageIndex = 0
        Me.barCharts.Name = "barCharts"
        '
        'nbChartPreview
        '
        Me.nbChartPreview.Caption = "Print Preview Chart"
        Me.nbChartPreview.Name = "nbChartPreview"
        Me.nbChartPreview.SmallImageIndex = 1
        '
        'nbChartExportPicture
        '
        Me.nbChartExportPicture.Caption = "Export Chart as Picture"
        Me.nbChartExportPicture.Name = "nbChartExportPicture"
        Me.nbChartExportPicture.SmallImageIndex = 4
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControl1.Location = New System.Drawing.Point(204, 0)
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Size = New System.Drawing.Size(1055, 682)
        Me.GroupControl1.TabIndex = 2
        Me.GroupControl1.Text = "GroupControl1"
        '
        'frmMCReports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1259, 682)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.DockPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmMCReports"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Reports and Graphics Designers"
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.NavBarControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents largeImages As System.Windows.Forms.ImageList
    Friend WithEvents mediumImages As System.Windows.Forms.ImageList
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents NavBarControl1 As DevExpress.XtraNavBar.NavBarControl
    Friend WithEvents barSpreadReports As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents nbSSPreview As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbSSOpenSetup As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbSSExportExcel As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbSSExportPDF As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents barReports As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents barCharts As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents nbChartPreview As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbChartExportPicture As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbSnapDataSource As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbSnapSaveAs As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents nbSnapExport As DevExpress.XtraNavBar.NavBarItem

End Class
