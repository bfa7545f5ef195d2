Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraRichEdit
Imports DevExpress.XtraRichEdit.Commands
Imports DevExpress.XtraRichEdit.Menu
Imports DevExpress.XtraBars
Imports DevExpress.XtraBars.Ribbon
Imports DevExpress.XtraBars.Ribbon.ViewInfo
Imports FarPoint.Win.Spread
Imports FarPoint.Win.Spread.CellType
Imports FarPoint.Win.Spread.Model

Partial Class ucSSReports
    Inherits DevExpress.XtraEditors.XtraUserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ucSSReports))
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.ApplicationMenu1 = New DevExpress.XtraBars.Ribbon.ApplicationMenu(Me.components)
        Me.rbOpenOptions = New DevExpress.XtraBars.BarSubItem()
        Me.rbOpenSetup = New DevExpress.XtraBars.BarButtonItem()
        Me.rbOpenReport = New DevExpress.XtraBars.BarButtonItem()
        Me.rmSaveOption = New DevExpress.XtraBars.BarSubItem()
        Me.rbSaveSetup = New DevExpress.XtraBars.BarButtonItem()
        Me.rbSaveReport = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPageSetup = New DevExpress.XtraBars.BarButtonItem()
        Me.rmPrintOptions = New DevExpress.XtraBars.BarSubItem()
        Me.rbPrintReport = New DevExpress.XtraBars.BarButtonItem()
        Me.rbPrintPreview = New DevExpress.XtraBars.BarButtonItem()
        Me.rmExportOptions = New DevExpress.XtraBars.BarSubItem()
        Me.rbExportExcel = New DevExpress.XtraBars.BarButtonItem()
        Me.rbExportHTML = New DevExpress.XtraBars.BarButtonItem()
        Me.rbExportPDF = New DevExpress.XtraBars.BarButtonItem()
        Me.smallImages = New System.Windows.Forms.ImageList(Me.components)
        Me.rnNewReport = New DevExpress.XtraBars.BarButtonItem()
        Me.rbProperties = New DevExpress.XtraBars.BarButtonItem()
        Me.cboFontStyles = New DevExpress.XtraBars.BarEditItem()
        Me.riFontStyle = New DevExpress.XtraEditors.Repository.RepositoryItemFontEdit()
        Me.rbBold = New DevExpress.XtraBars.BarButtonItem()
        Me.rbItalic = New DevExpress.XtraBars.BarButtonItem()
        Me.rbUnderline = New DevExpress.XtraBars.BarButtonItem()
        Me.bgFonts = New DevExpress.XtraBars.BarButtonGroup()
        Me.rmBorders = New DevExpress.XtraBars.BarSubItem()
        Me.rbBorderBottom = New DevExpress.XtraBars.BarButtonItem()
        Me.rbBorderTop = New DevExpress.XtraBars.BarButtonItem()
        Me.rbBorderLeft = New DevExpress.XtraBars.BarButtonItem()
        Me.rbBorderRight = New DevExpress.XtraBars.BarButtonItem()
        Me.rbBorderNone = New DevExpress.XtraBars.BarButtonItem()
        Me.rbBorderAll = New DevExpress.XtraBars.BarButtonItem()
        Me.rbBorderOutside = New DevExpress.XtraBars.BarButtonItem()
        Me.cpBorderColor = New DevExpress.XtraBars.BarEditItem()
        Me.riBorderColor = New DevExpress.XtraEditors.Repository.RepositoryItemColorEdit()
        Me.rmBorderThickness = New DevExpress.XtraBars.BarSubItem()
        Me.rbBorderThin = New DevExpress.XtraBars.BarButtonItem()
        Me.rbBorderMedium = New DevExpress.XtraBars.BarButtonItem()
        Me.rbBorderHeavy = New DevExpress.XtraBars.BarButtonItem()
        Me.bgColors = New DevExpress.XtraBars.BarButtonGroup()
        Me.cpForeColor = New DevExpress.XtraBars.BarEditItem()
        Me.riForeColor = New DevExpress.XtraEditors.Repository.RepositoryItemColorEdit()
        Me.cpFillColor = New DevExpress.XtraBars.BarEditItem()
        Me.riFillColor = New DevExpress.XtraEditors.Repository.RepositoryItemColorEdit()
        Me.cboFontSize = New DevExpress.XtraBars.BarEditItem()
        Me.RepositoryItemComboBox2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.rbAlignLeft = New DevExpress.XtraBars.BarButtonItem()
        Me.rbAlignCenter = New DevExpress.XtraBars.BarButtonItem()
        Me.rbAlignRight = New DevExpress.XtraBars.BarButtonItem()
        Me.ButtonGroupAlign = New DevExpress.XtraBars.BarButtonGroup()
        Me.ButtonGroupAlign2 = New DevExpress.XtraBars.BarButtonGroup()
        Me.rbMergeAcross = New DevExpress.XtraBars.BarButtonItem()
        Me.rbWordWrap = New DevExpress.XtraBars.BarButtonItem()
        Me.rmDelete = New DevExpress.XtraBars.BarSubItem()
        Me.rbRemoveColumn = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRemoveRow = New DevExpress.XtraBars.BarButtonItem()
        Me.rmFormat = New DevExpress.XtraBars.BarSubItem()
        Me.rbAutoSum = New DevExpress.XtraBars.BarButtonItem()
        Me.rbRowHeight = New DevExpress.XtraBars.BarButtonItem()
        Me.rbColumnWidth = New DevExpress.XtraBars.BarButtonItem()
        Me.rbToggleHeaders = New DevExpress.XtraBars.BarButtonItem()
        Me.rbToggleGrid = New DevExpress.XtraBars.BarButtonItem()
        Me.rbFormatCells = New DevExpress.XtraBars.BarButtonItem()
        Me.rbFormatFont = New DevExpress.XtraBars.BarButtonItem()
        Me.rbZoomIn = New DevExpress.XtraBars.BarButtonItem()
        Me.rbZoomOut = New DevExpress.XtraBars.BarButtonItem()
        Me.sbFileName = New DevExpress.XtraBars.BarStaticItem()
        Me.rbInsertAbove = New DevExpress.XtraBars.BarButtonItem()
        Me.rbInsertLeft = New DevExpress.XtraBars.BarButtonItem()
        Me.rmInsertCells = New DevExpress.XtraBars.BarSubItem()
        Me.rbCreateChart = New DevExpress.XtraBars.BarButtonItem()
        Me.largeImages = New System.Windows.Forms.ImageList(Me.components)
        Me.RibbonPage1 = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgCreate = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgReportSetups = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgCreatedReports = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgPrintExport = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgZoom = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgChart = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.pageDesign = New DevExpress.XtraBars.Ribbon.RibbonPage()
        Me.rgFonts = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgAlignment = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.rgCells = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RepositoryItemComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RibbonStatusBar1 = New DevExpress.XtraBars.Ribbon.RibbonStatusBar()
        Me.fp1 = New FarPoint.Win.Spread.FpSpread()
        Me.fp1_Sheet1 = New FarPoint.Win.Spread.SheetView()
        Me.RibbonPageGroup1 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.RibbonPageGroup2 = New DevExpress.XtraBars.Ribbon.RibbonPageGroup()
        Me.FontDialog1 = New System.Windows.Forms.FontDialog()
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog()
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog()
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.riFontStyle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.riBorderColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.riForeColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.riFillColor, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fp1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.fp1_Sheet1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'RibbonControl1
        '
        Me.RibbonControl1.ApplicationButtonDropDownControl = Me.ApplicationMenu1
        Me.RibbonControl1.ApplicationButtonText = Nothing
        Me.RibbonControl1.ExpandCollapseItem.Id = 0
        Me.RibbonControl1.Images = Me.smallImages
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.RibbonControl1.ExpandCollapseItem, Me.rnNewReport, Me.rbProperties, Me.cboFontStyles, Me.rbBold, Me.rbItalic, Me.rbUnderline, Me.bgFonts, Me.rmBorders, Me.bgColors, Me.cpForeColor, Me.cpFillColor, Me.cboFontSize, Me.rbAlignLeft, Me.rbAlignCenter, Me.rbAlignRight, Me.ButtonGroupAlign, Me.ButtonGroupAlign2, Me.rbMergeAcross, Me.rbWordWrap, Me.rmDelete, Me.rmFormat, Me.rbZoomIn, Me.rbZoomOut, Me.rbBorderBottom, Me.rbBorderTop, Me.rbBorderLeft, Me.rbBorderRight, Me.rbBorderNone, Me.rbBorderAll, Me.rbBorderOutside, Me.cpBorderColor, Me.rmBorderThickness, Me.rbBorderThin, Me.rbBorderMedium, Me.rbBorderHeavy, Me.rbRemoveColumn, Me.rbRemoveRow, Me.rbRowHeight, Me.rbColumnWidth, Me.rbFormatCells, Me.rbFormatFont, Me.rbToggleHeaders, Me.rbToggleGrid, Me.rbSaveSetup, Me.rbOpenSetup, Me.rmSaveOption, Me.rbOpenOptions, Me.rmPrintOptions, Me.rbOpenReport, Me.rbSaveReport, Me.rbPrintReport, Me.rbPrintPreview, Me.sbFileName, Me.rmExportOptions, Me.rbExportExcel, Me.rbExportHTML, Me.rbExportPDF, Me.rbPageSetup, Me.rbInsertAbove, Me.rbInsertLeft, Me.rmInsertCells, Me.rbAutoSum, Me.rbCreateChart})
        Me.RibbonControl1.LargeImages = Me.largeImages
        Me.RibbonControl1.Location = New System.Drawing.Point(0, 0)
        Me.RibbonControl1.MaxItemId = 67
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Pages.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPage() {Me.RibbonPage1, Me.pageDesign})
        Me.RibbonControl1.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.riFontStyle, Me.RepositoryItemComboBox1, Me.riForeColor, Me.riFillColor, Me.RepositoryItemComboBox2, Me.riBorderColor})
        Me.RibbonControl1.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonControlStyle.Office2010
        Me.RibbonControl1.ShowApplicationButton = DevExpress.Utils.DefaultBoolean.[False]
        Me.RibbonControl1.Size = New System.Drawing.Size(1000, 140)
        Me.RibbonControl1.StatusBar = Me.RibbonStatusBar1
        '
        'ApplicationMenu1
        '
        Me.ApplicationMenu1.ItemLinks.Add(Me.rbOpenOptions)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmSaveOption, True)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rbPageSetup, True)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmPrintOptions)
        Me.ApplicationMenu1.ItemLinks.Add(Me.rmExportOptions, True)
        Me.ApplicationMenu1.Name = "ApplicationMenu1"
        Me.ApplicationMenu1.Ribbon = Me.RibbonControl1
        '
        'rbOpenOptions
        '
        Me.rbOpenOptions.Caption = "Open Options"
        Me.rbOpenOptions.Description = "Provides a couple Open options"
        Me.rbOpenOptions.Id = 50
        Me.rbOpenOptions.LargeImageIndex = 7
        Me.rbOpenOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbOpenSetup), New DevExpress.XtraBars.LinkPersistInfo(Me.rbOpenReport)})
        Me.rbOpenOptions.Name = "rbOpenOptions"
        '
        'rbOpenSetup
        '
        Me.rbOpenSetup.Caption = "Load Report Setup"
        Me.rbOpenSetup.Description = "Opens a report setup file"
        Me.rbOpenSetup.Id = 48
        Me.rbOpenSetup.LargeImageIndex = 21
        Me.rbOpenSetup.Name = "rbOpenSetup"
        '
        'rbOpenReport
        '
        Me.rbOpenReport.Caption = "Load Saved Report"
        Me.rbOpenReport.Description = "Opens a saved report"
        Me.rbOpenReport.Id = 52
        Me.rbOpenReport.LargeImageIndex = 20
        Me.rbOpenReport.Name = "rbOpenReport"
        '
        'rmSaveOption
        '
        Me.rmSaveOption.Caption = "Save Options"
        Me.rmSaveOption.Description = "Proviides a couple of save options"
        Me.rmSaveOption.Id = 49
        Me.rmSaveOption.LargeImageIndex = 10
        Me.rmSaveOption.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbSaveSetup), New DevExpress.XtraBars.LinkPersistInfo(Me.rbSaveReport)})
        Me.rmSaveOption.Name = "rmSaveOption"
        '
        'rbSaveSetup
        '
        Me.rbSaveSetup.Caption = "Save Report Setup"
        Me.rbSaveSetup.Description = "Saves a report setup"
        Me.rbSaveSetup.Id = 47
        Me.rbSaveSetup.LargeImageIndex = 23
        Me.rbSaveSetup.Name = "rbSaveSetup"
        '
        'rbSaveReport
        '
        Me.rbSaveReport.Caption = "Save As Report"
        Me.rbSaveReport.Description = "Saves a report to file"
        Me.rbSaveReport.Id = 53
        Me.rbSaveReport.LargeImageIndex = 22
        Me.rbSaveReport.Name = "rbSaveReport"
        '
        'rbPageSetup
        '
        Me.rbPageSetup.Caption = "Report Page Setup"
        Me.rbPageSetup.Description = "Allows you to setup the printed report page"
        Me.rbPageSetup.Id = 61
        Me.rbPageSetup.LargeImageIndex = 16
        Me.rbPageSetup.Name = "rbPageSetup"
        '
        'rmPrintOptions
        '
        Me.rmPrintOptions.Caption = "Print Options"
        Me.rmPrintOptions.Description = "Provides a couple of print options"
        Me.rmPrintOptions.Id = 51
        Me.rmPrintOptions.LargeImageIndex = 8
        Me.rmPrintOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintReport), New DevExpress.XtraBars.LinkPersistInfo(Me.rbPrintPreview)})
        Me.rmPrintOptions.Name = "rmPrintOptions"
        '
        'rbPrintReport
        '
        Me.rbPrintReport.Caption = "Print Report"
        Me.rbPrintReport.Description = "Allows to select a printer, copies, etc before printing"
        Me.rbPrintReport.Id = 54
        Me.rbPrintReport.LargeImageIndex = 11
        Me.rbPrintReport.Name = "rbPrintReport"
        '
        'rbPrintPreview
        '
        Me.rbPrintPreview.Caption = "Print Preview"
        Me.rbPrintPreview.Description = "Allows you preview a document before printing"
        Me.rbPrintPreview.Id = 55
        Me.rbPrintPreview.LargeImageIndex = 9
        Me.rbPrintPreview.Name = "rbPrintPreview"
        '
        'rmExportOptions
        '
        Me.rmExportOptions.Caption = "Export"
        Me.rmExportOptions.Description = "Provides various export options"
        Me.rmExportOptions.Id = 57
        Me.rmExportOptions.LargeImageIndex = 12
        Me.rmExportOptions.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbExportExcel), New DevExpress.XtraBars.LinkPersistInfo(Me.rbExportHTML), New DevExpress.XtraBars.LinkPersistInfo(Me.rbExportPDF)})
        Me.rmExportOptions.Name = "rmExportOptions"
        '
        'rbExportExcel
        '
        Me.rbExportExcel.Caption = "Export to Excel"
        Me.rbExportExcel.Description = "Exports the document to the Excel format"
        Me.rbExportExcel.Id = 58
        Me.rbExportExcel.ImageIndex = 33
        Me.rbExportExcel.LargeImageIndex = 13
        Me.rbExportExcel.Name = "rbExportExcel"
        '
        'rbExportHTML
        '
        Me.rbExportHTML.Caption = "Export to HTML"
        Me.rbExportHTML.Description = "Exports the document to the web-HTML format"
        Me.rbExportHTML.Id = 59
        Me.rbExportHTML.ImageIndex = 31
        Me.rbExportHTML.LargeImageIndex = 14
        Me.rbExportHTML.Name = "rbExportHTML"
        '
        'rbExportPDF
        '
        Me.rbExportPDF.Caption = "Export to PDF"
        Me.rbExportPDF.Description = "Exports the document to the PDF format"
        Me.rbExportPDF.Id = 60
        Me.rbExportPDF.ImageIndex = 32
        Me.rbExportPDF.LargeImageIndex = 15
        Me.rbExportPDF.Name = "rbExportPDF"
        '
        'smallImages
        '
        Me.smallImages.ImageStream = CType(resources.GetObject("smallImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.smallImages.TransparentColor = System.Drawing.Color.Transparent
        Me.smallImages.Images.SetKeyName(0, "Center_Across16h.png")
        Me.smallImages.Images.SetKeyName(1, "AlignTextCenter16.png")
        Me.smallImages.Images.SetKeyName(2, "AlignTextJustiy.png")
        Me.smallImages.Images.SetKeyName(3, "AlignTextLeft16.png")
        Me.smallImages.Images.SetKeyName(4, "AlignTextMiddle16.png")
        Me.smallImages.Images.SetKeyName(5, "AlignTextRight16.png")
        Me.smallImages.Images.SetKeyName(6, "Word_Wrap16h.png")
        Me.smallImages.Images.SetKeyName(7, "Bold16.png")
        Me.smallImages.Images.SetKeyName(8, "Italic16.png")
        Me.smallImages.Images.SetKeyName(9, "Underline16.png")
        Me.smallImages.Images.SetKeyName(10, "BackColor.png")
        Me.smallImages.Images.SetKeyName(11, "border_bottom16.png")
        Me.smallImages.Images.SetKeyName(12, "ForeColor.png")
        Me.smallImages.Images.SetKeyName(13, "border_all16.png")
        Me.smallImages.Images.SetKeyName(14, "border_left16.png")
        Me.smallImages.Images.SetKeyName(15, "border_none16_h.png")
        Me.smallImages.Images.SetKeyName(16, "border_outside16_h.png")
        Me.smallImages.Images.SetKeyName(17, "border_right16_h.png")
        Me.smallImages.Images.SetKeyName(18, "border_top16.png")
        Me.smallImages.Images.SetKeyName(19, "delete_column16.png")
        Me.smallImages.Images.SetKeyName(20, "delete_row16.png")
        Me.smallImages.Images.SetKeyName(21, "Resize_Col16.png")
        Me.smallImages.Images.SetKeyName(22, "Resize_Row16.png")
        Me.smallImages.Images.SetKeyName(23, "Font16.png")
        Me.smallImages.Images.SetKeyName(24, "ShowGridLines2_16.png")
        Me.smallImages.Images.SetKeyName(25, "headers_16.png")
        Me.smallImages.Images.SetKeyName(26, "AlterColorsTable16.png")
        Me.smallImages.Images.SetKeyName(27, "InsertAbove16.png")
        Me.smallImages.Images.SetKeyName(28, "InsertLeft16.png")
        Me.smallImages.Images.SetKeyName(29, "Cancel1_16.png")
        Me.smallImages.Images.SetKeyName(30, "AutoSum16.png")
        Me.smallImages.Images.SetKeyName(31, "ExportToHTML_16x16h.png")
        Me.smallImages.Images.SetKeyName(32, "ExportToPDF_16x16h.png")
        Me.smallImages.Images.SetKeyName(33, "ExportToXLS_16x16h.png")
        '
        'rnNewReport
        '
        Me.rnNewReport.Caption = "New Report"
        Me.rnNewReport.Id = 1
        Me.rnNewReport.LargeImageIndex = 0
        Me.rnNewReport.Name = "rnNewReport"
        '
        'rbProperties
        '
        Me.rbProperties.Caption = "Format Alternating Row Colors"
        Me.rbProperties.Id = 2
        Me.rbProperties.ImageIndex = 26
        Me.rbProperties.LargeImageIndex = 1
        Me.rbProperties.Name = "rbProperties"
        '
        'cboFontStyles
        '
        Me.cboFontStyles.Edit = Me.riFontStyle
        Me.cboFontStyles.Id = 3
        Me.cboFontStyles.Name = "cboFontStyles"
        Me.cboFontStyles.Width = 145
        '
        'riFontStyle
        '
        Me.riFontStyle.AutoHeight = False
        Me.riFontStyle.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.riFontStyle.Name = "riFontStyle"
        '
        'rbBold
        '
        Me.rbBold.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.rbBold.Caption = "Bold"
        Me.rbBold.Id = 5
        Me.rbBold.ImageIndex = 7
        Me.rbBold.Name = "rbBold"
        '
        'rbItalic
        '
        Me.rbItalic.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.rbItalic.Caption = "Italic"
        Me.rbItalic.Id = 6
        Me.rbItalic.ImageIndex = 8
        Me.rbItalic.Name = "rbItalic"
        '
        'rbUnderline
        '
        Me.rbUnderline.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.rbUnderline.Caption = "Underline"
        Me.rbUnderline.Id = 7
        Me.rbUnderline.ImageIndex = 9
        Me.rbUnderline.Name = "rbUnderline"
        '
        'bgFonts
        '
        Me.bgFonts.Caption = "Fonts"
        Me.bgFonts.Id = 8
        Me.bgFonts.ItemLinks.Add(Me.rbBold)
        Me.bgFonts.ItemLinks.Add(Me.rbItalic)
        Me.bgFonts.ItemLinks.Add(Me.rbUnderline)
        Me.bgFonts.ItemLinks.Add(Me.rmBorders)
        Me.bgFonts.Name = "bgFonts"
        '
        'rmBorders
        '
        Me.rmBorders.Id = 9
        Me.rmBorders.ImageIndex = 11
        Me.rmBorders.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbBorderBottom), New DevExpress.XtraBars.LinkPersistInfo(Me.rbBorderTop), New DevExpress.XtraBars.LinkPersistInfo(Me.rbBorderLeft), New DevExpress.XtraBars.LinkPersistInfo(Me.rbBorderRight), New DevExpress.XtraBars.LinkPersistInfo(Me.rbBorderNone), New DevExpress.XtraBars.LinkPersistInfo(Me.rbBorderAll), New DevExpress.XtraBars.LinkPersistInfo(Me.rbBorderOutside), New DevExpress.XtraBars.LinkPersistInfo(Me.cpBorderColor, True), New DevExpress.XtraBars.LinkPersistInfo(Me.rmBorderThickness)})
        Me.rmBorders.Name = "rmBorders"
        '
        'rbBorderBottom
        '
        Me.rbBorderBottom.Caption = "Bottom Border"
        Me.rbBorderBottom.Id = 27
        Me.rbBorderBottom.ImageIndex = 11
        Me.rbBorderBottom.Name = "rbBorderBottom"
        '
        'rbBorderTop
        '
        Me.rbBorderTop.Caption = "Border Top"
        Me.rbBorderTop.Id = 28
        Me.rbBorderTop.ImageIndex = 18
        Me.rbBorderTop.Name = "rbBorderTop"
        '
        'rbBorderLeft
        '
        Me.rbBorderLeft.Caption = "Left Border"
        Me.rbBorderLeft.Id = 29
        Me.rbBorderLeft.ImageIndex = 14
        Me.rbBorderLeft.Name = "rbBorderLeft"
        '
        'rbBorderRight
        '
        Me.rbBorderRight.Caption = "Right Border"
        Me.rbBorderRight.Id = 30
        Me.rbBorderRight.ImageIndex = 17
        Me.rbBorderRight.Name = "rbBorderRight"
        '
        'rbBorderNone
        '
        Me.rbBorderNone.Caption = "No Border"
        Me.rbBorderNone.Id = 31
        Me.rbBorderNone.ImageIndex = 15
        Me.rbBorderNone.Name = "rbBorderNone"
        '
        'rbBorderAll
        '
        Me.rbBorderAll.Caption = "All Border"
        Me.rbBorderAll.Id = 32
        Me.rbBorderAll.ImageIndex = 13
        Me.rbBorderAll.Name = "rbBorderAll"
        '
        'rbBorderOutside
        '
        Me.rbBorderOutside.Caption = "Outside Border"
        Me.rbBorderOutside.Id = 33
        Me.rbBorderOutside.ImageIndex = 16
        Me.rbBorderOutside.Name = "rbBorderOutside"
        '
        'cpBorderColor
        '
        Me.cpBorderColor.Caption = "Border Color"
        Me.cpBorderColor.Edit = Me.riBorderColor
        Me.cpBorderColor.Id = 34
        Me.cpBorderColor.Name = "cpBorderColor"
        '
        'riBorderColor
        '
        Me.riBorderColor.AutoHeight = False
        Me.riBorderColor.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.riBorderColor.Name = "riBorderColor"
        '
        'rmBorderThickness
        '
        Me.rmBorderThickness.Caption = "Border Thickness"
        Me.rmBorderThickness.Id = 35
        Me.rmBorderThickness.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbBorderThin), New DevExpress.XtraBars.LinkPersistInfo(Me.rbBorderMedium), New DevExpress.XtraBars.LinkPersistInfo(Me.rbBorderHeavy)})
        Me.rmBorderThickness.Name = "rmBorderThickness"
        '
        'rbBorderThin
        '
        Me.rbBorderThin.Caption = "Thin Border"
        Me.rbBorderThin.Id = 36
        Me.rbBorderThin.Name = "rbBorderThin"
        '
        'rbBorderMedium
        '
        Me.rbBorderMedium.Caption = "Medium Border"
        Me.rbBorderMedium.Id = 37
        Me.rbBorderMedium.Name = "rbBorderMedium"
        '
        'rbBorderHeavy
        '
        Me.rbBorderHeavy.Caption = "Heavy Border"
        Me.rbBorderHeavy.Id = 38
        Me.rbBorderHeavy.Name = "rbBorderHeavy"
        '
        'bgColors
        '
        Me.bgColors.Caption = "Colors"
        Me.bgColors.Id = 10
        Me.bgColors.Name = "bgColors"
        '
        'cpForeColor
        '
        Me.cpForeColor.Edit = Me.riForeColor
        Me.cpForeColor.Id = 11
        Me.cpForeColor.ImageIndex = 12
        Me.cpForeColor.Name = "cpForeColor"
        Me.cpForeColor.RibbonStyle = DevExpress.XtraBars.Ribbon.RibbonItemStyles.SmallWithoutText
        Me.cpForeColor.Width = 24
        '
        'riForeColor
        '
        Me.riForeColor.AutoHeight = False
        Me.riForeColor.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.riForeColor.ColorAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.riForeColor.Name = "riForeColor"
        '
        'cpFillColor
        '
        Me.cpFillColor.Edit = Me.riFillColor
        Me.cpFillColor.Id = 12
        Me.cpFillColor.ImageIndex = 10
        Me.cpFillColor.Name = "cpFillColor"
        Me.cpFillColor.Width = 24
        '
        'riFillColor
        '
        Me.riFillColor.AutoHeight = False
        Me.riFillColor.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.riFillColor.ColorAlignment = DevExpress.Utils.HorzAlignment.[Default]
        Me.riFillColor.Name = "riFillColor"
        '
        'cboFontSize
        '
        Me.cboFontSize.Edit = Me.RepositoryItemComboBox2
        Me.cboFontSize.Id = 15
        Me.cboFontSize.Name = "cboFontSize"
        '
        'RepositoryItemComboBox2
        '
        Me.RepositoryItemComboBox2.AutoHeight = False
        Me.RepositoryItemComboBox2.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox2.Items.AddRange(New Object() {"8", "9", "10", "11", "12", "14", "16", "18", "20", "24", "28", "36", "48", "72"})
        Me.RepositoryItemComboBox2.Name = "RepositoryItemComboBox2"
        '
        'rbAlignLeft
        '
        Me.rbAlignLeft.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.rbAlignLeft.Caption = "Align Left"
        Me.rbAlignLeft.Id = 16
        Me.rbAlignLeft.ImageIndex = 3
        Me.rbAlignLeft.Name = "rbAlignLeft"
        '
        'rbAlignCenter
        '
        Me.rbAlignCenter.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.rbAlignCenter.Caption = "Align Center"
        Me.rbAlignCenter.Id = 17
        Me.rbAlignCenter.ImageIndex = 1
        Me.rbAlignCenter.Name = "rbAlignCenter"
        '
        'rbAlignRight
        '
        Me.rbAlignRight.ButtonStyle = DevExpress.XtraBars.BarButtonStyle.DropDown
        Me.rbAlignRight.Caption = "Align Right"
        Me.rbAlignRight.Id = 18
        Me.rbAlignRight.ImageIndex = 5
        Me.rbAlignRight.Name = "rbAlignRight"
        '
        'ButtonGroupAlign
        '
        Me.ButtonGroupAlign.Caption = "BarButtonGroup1"
        Me.ButtonGroupAlign.Id = 19
        Me.ButtonGroupAlign.ItemLinks.Add(Me.rbAlignLeft)
        Me.ButtonGroupAlign.ItemLinks.Add(Me.rbAlignCenter)
        Me.ButtonGroupAlign.ItemLinks.Add(Me.rbAlignRight)
        Me.ButtonGroupAlign.Name = "ButtonGroupAlign"
        '
        'ButtonGroupAlign2
        '
        Me.ButtonGroupAlign2.Caption = "BarButtonGroup1"
        Me.ButtonGroupAlign2.Id = 20
        Me.ButtonGroupAlign2.ItemLinks.Add(Me.rbMergeAcross)
        Me.ButtonGroupAlign2.ItemLinks.Add(Me.rbWordWrap)
        Me.ButtonGroupAlign2.Name = "ButtonGroupAlign2"
        '
        'rbMergeAcross
        '
        Me.rbMergeAcross.Caption = "Center Across Cells"
        Me.rbMergeAcross.Id = 21
        Me.rbMergeAcross.ImageIndex = 0
        Me.rbMergeAcross.Name = "rbMergeAcross"
        '
        'rbWordWrap
        '
        Me.rbWordWrap.Caption = "Word Wrap"
        Me.rbWordWrap.Id = 22
        Me.rbWordWrap.ImageIndex = 6
        Me.rbWordWrap.Name = "rbWordWrap"
        '
        'rmDelete
        '
        Me.rmDelete.Caption = "Delete"
        Me.rmDelete.Id = 23
        Me.rmDelete.LargeImageIndex = 5
        Me.rmDelete.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbRemoveColumn), New DevExpress.XtraBars.LinkPersistInfo(Me.rbRemoveRow)})
        Me.rmDelete.Name = "rmDelete"
        '
        'rbRemoveColumn
        '
        Me.rbRemoveColumn.Caption = "Remove Column"
        Me.rbRemoveColumn.Id = 39
        Me.rbRemoveColumn.ImageIndex = 19
        Me.rbRemoveColumn.Name = "rbRemoveColumn"
        '
        'rbRemoveRow
        '
        Me.rbRemoveRow.Caption = "Remove Row"
        Me.rbRemoveRow.Id = 40
        Me.rbRemoveRow.ImageIndex = 20
        Me.rbRemoveRow.Name = "rbRemoveRow"
        '
        'rmFormat
        '
        Me.rmFormat.Caption = "Format"
        Me.rmFormat.Id = 24
        Me.rmFormat.LargeImageIndex = 2
        Me.rmFormat.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbProperties), New DevExpress.XtraBars.LinkPersistInfo(Me.rbAutoSum, True), New DevExpress.XtraBars.LinkPersistInfo(Me.rbRowHeight, True), New DevExpress.XtraBars.LinkPersistInfo(Me.rbColumnWidth), New DevExpress.XtraBars.LinkPersistInfo(Me.rbToggleHeaders, True), New DevExpress.XtraBars.LinkPersistInfo(Me.rbToggleGrid), New DevExpress.XtraBars.LinkPersistInfo(Me.rbFormatCells, True), New DevExpress.XtraBars.LinkPersistInfo(Me.rbFormatFont)})
        Me.rmFormat.Name = "rmFormat"
        '
        'rbAutoSum
        '
        Me.rbAutoSum.Caption = "Auto Sum Selected Cells"
        Me.rbAutoSum.Id = 65
        Me.rbAutoSum.ImageIndex = 30
        Me.rbAutoSum.Name = "rbAutoSum"
        '
        'rbRowHeight
        '
        Me.rbRowHeight.Caption = "Row Height"
        Me.rbRowHeight.Id = 41
        Me.rbRowHeight.ImageIndex = 22
        Me.rbRowHeight.Name = "rbRowHeight"
        '
        'rbColumnWidth
        '
        Me.rbColumnWidth.Caption = "Column Width"
        Me.rbColumnWidth.Id = 42
        Me.rbColumnWidth.ImageIndex = 21
        Me.rbColumnWidth.Name = "rbColumnWidth"
        '
        'rbToggleHeaders
        '
        Me.rbToggleHeaders.Caption = "Toggle Headers Display"
        Me.rbToggleHeaders.Id = 45
        Me.rbToggleHeaders.ImageIndex = 25
        Me.rbToggleHeaders.Name = "rbToggleHeaders"
        '
        'rbToggleGrid
        '
        Me.rbToggleGrid.Caption = "Toggle Grid Display"
        Me.rbToggleGrid.Id = 46
        Me.rbToggleGrid.ImageIndex = 24
        Me.rbToggleGrid.Name = "rbToggleGrid"
        '
        'rbFormatCells
        '
        Me.rbFormatCells.Caption = "Format Cells"
        Me.rbFormatCells.Id = 43
        Me.rbFormatCells.ImageIndex = 13
        Me.rbFormatCells.Name = "rbFormatCells"
        '
        'rbFormatFont
        '
        Me.rbFormatFont.Caption = "Format Font"
        Me.rbFormatFont.Id = 44
        Me.rbFormatFont.ImageIndex = 23
        Me.rbFormatFont.Name = "rbFormatFont"
        '
        'rbZoomIn
        '
        Me.rbZoomIn.Caption = "Zoom In"
        Me.rbZoomIn.Id = 25
        Me.rbZoomIn.LargeImageIndex = 3
        Me.rbZoomIn.Name = "rbZoomIn"
        '
        'rbZoomOut
        '
        Me.rbZoomOut.Caption = "Zoom Out"
        Me.rbZoomOut.Id = 26
        Me.rbZoomOut.LargeImageIndex = 4
        Me.rbZoomOut.Name = "rbZoomOut"
        '
        'sbFileName
        '
        Me.sbFileName.Caption = "New Report"
        Me.sbFileName.Id = 56
        Me.sbFileName.Name = "sbFileName"
        Me.sbFileName.TextAlignment = System.Drawing.StringAlignment.Near
        '
        'rbInsertAbove
        '
        Me.rbInsertAbove.Caption = "Insert Row Above"
        Me.rbInsertAbove.Id = 62
        Me.rbInsertAbove.ImageIndex = 27
        Me.rbInsertAbove.Name = "rbInsertAbove"
        '
        'rbInsertLeft
        '
        Me.rbInsertLeft.Caption = "Insert Column to the Left"
        Me.rbInsertLeft.Id = 63
        Me.rbInsertLeft.ImageIndex = 28
        Me.rbInsertLeft.Name = "rbInsertLeft"
        '
        'rmInsertCells
        '
        Me.rmInsertCells.Caption = "Insert"
        Me.rmInsertCells.Id = 64
        Me.rmInsertCells.LargeImageIndex = 17
        Me.rmInsertCells.LinksPersistInfo.AddRange(New DevExpress.XtraBars.LinkPersistInfo() {New DevExpress.XtraBars.LinkPersistInfo(Me.rbInsertLeft), New DevExpress.XtraBars.LinkPersistInfo(Me.rbInsertAbove)})
        Me.rmInsertCells.Name = "rmInsertCells"
        '
        'rbCreateChart
        '
        Me.rbCreateChart.Caption = "Create"
        Me.rbCreateChart.Id = 66
        Me.rbCreateChart.LargeImageIndex = 19
        Me.rbCreateChart.Name = "rbCreateChart"
        '
        'largeImages
        '
        Me.largeImages.ImageStream = CType(resources.GetObject("largeImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.largeImages.TransparentColor = System.Drawing.Color.Transparent
        Me.largeImages.Images.SetKeyName(0, "NewReportWizard32h.png")
        Me.largeImages.Images.SetKeyName(1, "Properties32h.png")
        Me.largeImages.Images.SetKeyName(2, "Cell_Format32h.png")
        Me.largeImages.Images.SetKeyName(3, "ZoomIn_32x32h.png")
        Me.largeImages.Images.SetKeyName(4, "ZoomOut_32x32h.png")
        Me.largeImages.Images.SetKeyName(5, "Cells_Remove32h.png")
        Me.largeImages.Images.SetKeyName(6, "AddWand.png")
        Me.largeImages.Images.SetKeyName(7, "LoadTemplate_32x32T.png")
        Me.largeImages.Images.SetKeyName(8, "Print32h.png")
        Me.largeImages.Images.SetKeyName(9, "Preview_32x32h.png")
        Me.largeImages.Images.SetKeyName(10, "Save32h.png")
        Me.largeImages.Images.SetKeyName(11, "PrintDialog_32x32h.png")
        Me.largeImages.Images.SetKeyName(12, "Export_32x32h.png")
        Me.largeImages.Images.SetKeyName(13, "ExportToXLS_32x32h.png")
        Me.largeImages.Images.SetKeyName(14, "ExportToHTML_32x32h.png")
        Me.largeImages.Images.SetKeyName(15, "ExportToPDF_32x32h.png")
        Me.largeImages.Images.SetKeyName(16, "PrintSetup32x32h.png")
        Me.largeImages.Images.SetKeyName(17, "Cell_Insert32h.png")
        Me.largeImages.Images.SetKeyName(18, "Close2_32h.png")
        Me.largeImages.Images.SetKeyName(19, "pie3d.png")
        Me.largeImages.Images.SetKeyName(20, "OpenDoc32x32h.png")
        Me.largeImages.Images.SetKeyName(21, "OpenSetup32x32h.png")
        Me.largeImages.Images.SetKeyName(22, "Save_Doc32x32h.png")
        Me.largeImages.Images.SetKeyName(23, "SaveSetup_32x32h.png")
        '
        'RibbonPage1
        '
        Me.RibbonPage1.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgCreate, Me.rgReportSetups, Me.rgCreatedReports, Me.rgPrintExport, Me.rgZoom, Me.rgChart})
        Me.RibbonPage1.Name = "RibbonPage1"
        Me.RibbonPage1.Text = "Reports"
        '
        'rgCreate
        '
        Me.rgCreate.ItemLinks.Add(Me.rnNewReport)
        Me.rgCreate.Name = "rgCreate"
        Me.rgCreate.ShowCaptionButton = False
        Me.rgCreate.Text = "Create"
        '
        'rgReportSetups
        '
        Me.rgReportSetups.ItemLinks.Add(Me.rbSaveSetup)
        Me.rgReportSetups.ItemLinks.Add(Me.rbOpenSetup)
        Me.rgReportSetups.Name = "rgReportSetups"
        Me.rgReportSetups.ShowCaptionButton = False
        Me.rgReportSetups.Text = "Report Setups"
        '
        'rgCreatedReports
        '
        Me.rgCreatedReports.ItemLinks.Add(Me.rbSaveReport)
        Me.rgCreatedReports.ItemLinks.Add(Me.rbOpenReport)
        Me.rgCreatedReports.Name = "rgCreatedReports"
        Me.rgCreatedReports.ShowCaptionButton = False
        Me.rgCreatedReports.Text = "Created Reports"
        '
        'rgPrintExport
        '
        Me.rgPrintExport.ItemLinks.Add(Me.rbPrintReport)
        Me.rgPrintExport.ItemLinks.Add(Me.rbPrintPreview)
        Me.rgPrintExport.ItemLinks.Add(Me.rbPageSetup, True)
        Me.rgPrintExport.ItemLinks.Add(Me.rmExportOptions, True)
        Me.rgPrintExport.Name = "rgPrintExport"
        Me.rgPrintExport.ShowCaptionButton = False
        Me.rgPrintExport.Text = "Print and Export"
        '
        'rgZoom
        '
        Me.rgZoom.ItemLinks.Add(Me.rbZoomIn)
        Me.rgZoom.ItemLinks.Add(Me.rbZoomOut)
        Me.rgZoom.Name = "rgZoom"
        Me.rgZoom.ShowCaptionButton = False
        Me.rgZoom.Text = "Zoom"
        '
        'rgChart
        '
        Me.rgChart.ItemLinks.Add(Me.rbCreateChart)
        Me.rgChart.Name = "rgChart"
        Me.rgChart.ShowCaptionButton = False
        Me.rgChart.Text = "Chart"
        '
        'pageDesign
        '
        Me.pageDesign.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgFonts, Me.rgAlignment, Me.rgCells})
        Me.pageDesign.Name = "pageDesign"
        Me.pageDesign.Text = "Design"
        '
        'rgFonts
        '
        Me.rgFonts.AllowMinimize = False
        Me.rgFonts.ItemLinks.Add(Me.cboFontStyles, False, "", "", True)
        Me.rgFonts.ItemLinks.Add(Me.cboFontSize, False, "", "", True)
        Me.rgFonts.ItemLinks.Add(Me.bgFonts)
        Me.rgFonts.ItemLinks.Add(Me.cpForeColor, False, "", "", True)
        Me.rgFonts.ItemLinks.Add(Me.cpFillColor, False, "", "", True)
        Me.rgFonts.Name = "rgFonts"
        Me.rgFonts.Text = "Font"
        '
        'rgAlignment
        '
        Me.rgAlignment.ItemLinks.Add(Me.ButtonGroupAlign)
        Me.rgAlignment.ItemLinks.Add(Me.ButtonGroupAlign2)
        Me.rgAlignment.Name = "rgAlignment"
        Me.rgAlignment.ShowCaptionButton = False
        Me.rgAlignment.Text = "Alignment"
        '
        'rgCells
        '
        Me.rgCells.ItemLinks.Add(Me.rmInsertCells)
        Me.rgCells.ItemLinks.Add(Me.rmDelete)
        Me.rgCells.ItemLinks.Add(Me.rmFormat)
        Me.rgCells.Name = "rgCells"
        Me.rgCells.Text = "Cells"
        '
        'RepositoryItemComboBox1
        '
        Me.RepositoryItemComboBox1.AutoHeight = False
        Me.RepositoryItemComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.RepositoryItemComboBox1.Name = "RepositoryItemComboBox1"
        '
        'RibbonStatusBar1
        '
        Me.RibbonStatusBar1.ItemLinks.Add(Me.sbFileName)
        Me.RibbonStatusBar1.Location = New System.Drawing.Point(0, 635)
        Me.RibbonStatusBar1.Name = "RibbonStatusBar1"
        Me.RibbonStatusBar1.Ribbon = Me.RibbonControl1
        Me.RibbonStatusBar1.Size = New System.Drawing.Size(1000, 25)
        '
        'fp1
        '
        Me.fp1.AccessibleDescription = ""
        Me.fp1.AllowColumnMove = True
        Me.fp1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.fp1.Location = New System.Drawing.Point(0, 140)
        Me.fp1.Name = "fp1"
        Me.fp1.Sheets.AddRange(New FarPoint.Win.Spread.SheetView() {Me.fp1_Sheet1})
        Me.fp1.Size = New System.Drawing.Size(1000, 495)
        Me.fp1.TabIndex = 2
        '
        'fp1_Sheet1
        '
        Me.fp1_Sheet1.Reset()
        Me.fp1_Sheet1.SheetName = "Sheet1"
        '
        'RibbonPageGroup1
        '
        Me.RibbonPageGroup1.Name = "RibbonPageGroup1"
        Me.RibbonPageGroup1.Text = "Font"
        '
        'RibbonPageGroup2
        '
        Me.RibbonPageGroup2.Name = "RibbonPageGroup2"
        Me.RibbonPageGroup2.Text = "Font"
        '
        'OpenDialog
        '
        Me.OpenDialog.FileName = "OpenFileDialog1"
        '
        'ucSSReports
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.fp1)
        Me.Controls.Add(Me.RibbonStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "ucSSReports"
        Me.Size = New System.Drawing.Size(1000, 660)
        CType(Me.RibbonControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ApplicationMenu1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.riFontStyle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.riBorderColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.riForeColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.riFillColor, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fp1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.fp1_Sheet1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


End Class
