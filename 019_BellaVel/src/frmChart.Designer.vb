<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmChart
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmChart))
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim DxChartSeriesSerializableItem0 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideBarSeriesLabel1 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Dim DxChartSeriesSerializableItem1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideBarSeriesLabel2 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Dim SideBySideBarSeriesLabel3 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.smallImages = New System.Windows.Forms.ImageList(Me.components)
        Me.rbChartWizard = New DevExpress.XtraBars.BarButtonItem()
        Me.rbChartData = New DevExpress.XtraBars.BarButtonItem()
        Me.rbOpenLayout = New DevExpress.XtraBars.BarButtonItem()
        Me.rbSaveLayout = New DevExpress.XtraBars.BarButtonItem()
        Me.rmExport = New DevExpress.XtraBars.BarSubItem()
        Me.rbExportPDF = New DevExpress.XtraBars.BarButtonItem()
        Me.rbExportXLS = New DevExpress.XtraBars.BarButtonItem()
        Me.rbExportImage = New DevExpress.XtraBars.BarButtonItem()
        Me.rbClose = New DevExpress.XtraBars.BarButtonItem()
        Me.rmPrint = New DevExpress.XtraBars.BarSubItem()
        Me.rbPrintChart = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPrintPreview = New DevExpress.XtraBars.BarButtonItem()
        Me.largeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.pageHome = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgWizard = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgFile = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgExportOptions = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgPrint = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgExit = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog()
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog()
        Me.Chart1 = New DevExpress.XtraCharts.ChartControl()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(DxChartSeriesSerializableItem0, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(DxChartSeriesSerializableItem1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ApplicationButtonText = Nothing
        '
        '
        '
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.ExpandCollapseItem.Name = ""
        Me.RibbonControl1.Images = Me.smallImages
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.rbChartWizard, Me.rbChartData, Me.rbOpenLayout, Me.rbSaveLayout, Me.rmExport, Me.rbClose, Me.rbExportPDF, Me.rbExportXLS, Me.rbExportImage, Me.rmPrint, Me.rbPrintChart, Me.rbPrintPreview})
        Me.RibbonControl1.LargeImages = Me.largeImages
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 14
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.pageHome})
        Me.RibbonControl1.Size = New System.Drawing.Size(959, 140)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        Me.RibbonControl1.Toolbar.ItemLinks.Add(Me.rbClose)
        '
        'smallImages
        '
        Me.smallImages.ImageStream = CType(resources.GetObject("smallImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.smallImages.TransparentColor = System.Drawing.Color.Transparent
        Me.smallImages.Images.SetKeyName(0, "Picture16.png")
        Me.smallImages.Images.SetKeyName(1, "Print16.png")
        Me.smallImages.Images.SetKeyName(2, "PrintPreview16.png")
        Me.smallImages.Images.SetKeyName(3, "excel16h.png")
        Me.smallImages.Images.SetKeyName(4, "PDF16.png")
        Me.smallImages.Images.SetKeyName(5, "Cancel1_16.png")
        '
        'rbChartWizard
        '
        Me.rbChartWizard.Caption = "Chart Wizard"
        Me.rbChartWizard.Id = 1
        Me.rbChartWizard.LargeImageIndex = 2
        Me.rbChartWizard.Name = "rbChartWizard"
        '
        'rbChartData
        '
        Me.rbChartData.Caption = "Chart Data"
        Me.rbChartData.Id = 2
        Me.rbChartData.Name = "rbChartData"
        '
        'rbOpenLayout
        '
        Me.rbOpenLayout.Caption = "Open Layout"
        Me.rbOpenLayout.Id = 3
        Me.rbOpenLayout.LargeImageIndex = 4
        Me.rbOpenLayout.Name = "rbOpenLayout"
        '
        'rbSaveLayout
        '
        Me.rbSaveLayout.Caption = "Save Layout"
        Me.rbSaveLayout.Id = 4
        Me.rbSaveLayout.LargeImageIndex = 7
        Me.rbSaveLayout.Name = "rbSaveLayout"
        '
        'rmExport
        '
        Me.rmExport.Caption = "Export Options"
        Me.rmExport.Id = 5
        Me.rmExport.LargeImageIndex = 3
        Me.rmExport.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbExportPDF), New DevExpress.XtraBars.LinkPersistInfo(Me.rbExportXLS), New DevExpress.XtraBars.LinkPersistInfo(Me.rbExportImage)})
        Me.rmExport.Name = "rmExport"
        '
        'rbExportPDF
        '
        Me.rbExportPDF.Caption = "Export PDF"
        Me.rbExportPDF.Id = 7
        Me.rbExportPDF.ImageIndex = 4
        Me.rbExportPDF.Name = "rbExportPDF"
        '
        'rbExportXLS
        '
        Me.rbExportXLS.Caption = "Export XLS"
        Me.rbExportXLS.Id = 9
        Me.rbExportXLS.ImageIndex = 3
        Me.rbExportXLS.Name = "rbExportXLS"
        '
        'rbExportImage
        '
        Me.rbExportImage.Caption = "Export Image"
        Me.rbExportImage.Id = 10
        Me.rbExportImage.ImageIndex = 0
        Me.rbExportImage.Name = "rbExportImage"
        '
        'rbClose
        '
        Me.rbClose.Caption = "Close Charts"
        Me.rbClose.Id = 6
        Me.rbClose.ImageIndex = 5
        Me.rbClose.LargeImageIndex = 8
        Me.rbClose.Name = "rbClose"
        '
        'rmPrint
        '
        Me.rmPrint.Caption = "Print"
        Me.rmPrint.Id = 11
        Me.rmPrint.ImageIndex = 1
        Me.rmPrint.LargeImageIndex = 0
        Me.rmPrint.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintChart), New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintPreview)})
        Me.rmPrint.Name = "rmPrint"
        '
        'rbPrintChart
        '
        Me.rbPrintChart.Caption = "Print Chart"
        Me.rbPrintChart.Id = 12
        Me.rbPrintChart.ImageIndex = 1
        Me.rbPrintChart.Name = "rbPrintChart"
        '
        'rbPrintPreview
        '
        Me.rbPrintPreview.Caption = "Print Preview"
        Me.rbPrintPreview.Id = 13
        Me.rbPrintPreview.ImageIndex = 2
        Me.rbPrintPreview.Name = "rbPrintPreview"
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "bar3d_Print.png")
        Me.largeImages.Images.SetKeyName(1, "barWizard.png")
        Me.largeImages.Images.SetKeyName(2, "line3dWizard.png")
        Me.largeImages.Images.SetKeyName(3, "pie_Export.png")
        Me.largeImages.Images.SetKeyName(4, "Open32.png")
        Me.largeImages.Images.SetKeyName(5, "Print32.png")
        Me.largeImages.Images.SetKeyName(6, "PrintPreview32.png")
        Me.largeImages.Images.SetKeyName(7, "Save32.png")
        Me.largeImages.Images.SetKeyName(8, "Cancel1_32.png")
        '
        'pageHome
        '
        Me.pageHome.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgWizard, Me.rgFile, Me.rgExportOptions, Me.rgPrint, Me.rgExit})
        Me.pageHome.Name = "pageHome"
        Me.pageHome.Text = "Charts"
        '
        'rgWizard
        '
        Me.rgWizard.ItemLinks.Add(Me.rbChartWizard)
        Me.rgWizard.Name = "rgWizard"
        Me.rgWizard.ShowCaptionButton = False
        Me.rgWizard.Text = "Wizard"
        '
        'rgFile
        '
        Me.rgFile.ItemLinks.Add(Me.rbOpenLayout)
        Me.rgFile.ItemLinks.Add(Me.rbSaveLayout)
        Me.rgFile.Name = "rgFile"
        Me.rgFile.ShowCaptionButton = False
        Me.rgFile.Text = "File Options"
        '
        'rgExportOptions
        '
        Me.rgExportOptions.ItemLinks.Add(Me.rmExport)
        Me.rgExportOptions.Name = "rgExportOptions"
        Me.rgExportOptions.ShowCaptionButton = False
        Me.rgExportOptions.Text = "Export"
        '
        'rgPrint
        '
        Me.rgPrint.ItemLinks.Add(Me.rmPrint)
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
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 628)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(959, 25)
        '
        'Chart1
        '
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        Me.Chart1.Diagram = XyDiagram1
        Me.Chart1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Chart1.Location = New System.Drawing.Point(0, 140)
        Me.Chart1.Name = "Chart1"
        DxChartSeriesSerializableItem0.Label = SideBySideBarSeriesLabel1
        DxChartSeriesSerializableItem0.Name = "Series 1"
        DxChartSeriesSerializableItem1.Label = SideBySideBarSeriesLabel2
        DxChartSeriesSerializableItem1.Name = "Series 2"
        Me.Chart1.SeriesSerializable = New DevExpress.XtraCharts.Series() {DxChartSeriesSerializableItem0, DxChartSeriesSerializableItem1}
        Me.Chart1.SeriesTemplate.Label = SideBySideBarSeriesLabel3
        Me.Chart1.Size = New System.Drawing.Size(959, 488)
        Me.Chart1.TabIndex = 4
        '
        'frmChart
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(959, 653)
        Me.Controls.Add(Me.Chart1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Name = "frmChart"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Chart Designer"
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DxChartSeriesSerializableItem0, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(DxChartSeriesSerializableItem1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents smallImages As System.Windows.Forms.ImageList
    Friend WithEvents rbChartWizard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbChartData As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbOpenLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbSaveLayout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmExport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbExportPDF As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbExportXLS As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbExportImage As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmPrint As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbPrintChart As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPrintPreview As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents largeImages As System.Windows.Forms.ImageList
    Friend WithEvents pageHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rgWizard As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgFile As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgExportOptions As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgPrint As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgExit As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents OpenDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SaveDialog As System.Windows.Forms.SaveFileDialog
    Public WithEvents Chart1 As DevExpress.XtraCharts.ChartControl
End Class
