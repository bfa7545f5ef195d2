Imports DevExpress.XtraSpreadsheet.UI

Partial Public Class ExcelReports
    Inherits System.Windows.Forms.UserControl

    Friend WithEvents SpreadsheetCommandBarButtonItem100 As SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem101 As SpreadsheetCommandBarButtonItem
    Friend WithEvents rgPrintExport As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents FileRibbonPage1 As DevExpress.XtraSpreadsheet.UI.FileRibbonPage
    Friend WithEvents CommonRibbonPageGroup1 As CommonRibbonPageGroup
    Friend WithEvents SpreadsheetCommandBarButtonItem102 As SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem103 As SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonGalleryDropDownItem4 As SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents CommandBarGalleryDropDown6 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents SpreadsheetCommandBarButtonGalleryDropDownItem5 As SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents CommandBarGalleryDropDown7 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents SpreadsheetCommandBarButtonGalleryDropDownItem6 As SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents CommandBarGalleryDropDown8 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents SpreadsheetCommandBarButtonGalleryDropDownItem7 As SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents CommandBarGalleryDropDown9 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents SpreadsheetCommandBarButtonGalleryDropDownItem8 As SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents CommandBarGalleryDropDown10 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents SpreadsheetCommandBarButtonGalleryDropDownItem9 As SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents CommandBarGalleryDropDown11 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents SpreadsheetCommandBarButtonGalleryDropDownItem10 As SpreadsheetCommandBarButtonGalleryDropDownItem
    Friend WithEvents CommandBarGalleryDropDown12 As DevExpress.XtraBars.Commands.CommandBarGalleryDropDown
    Friend WithEvents SpreadsheetCommandBarButtonItem104 As SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem105 As SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarSubItem17 As SpreadsheetCommandBarSubItem
    Friend WithEvents SpreadsheetCommandBarCheckItem14 As SpreadsheetCommandBarCheckItem
    Friend WithEvents SpreadsheetCommandBarCheckItem15 As SpreadsheetCommandBarCheckItem
    Friend WithEvents SpreadsheetCommandBarCheckItem16 As SpreadsheetCommandBarCheckItem
    Friend WithEvents SpreadsheetCommandBarSubItem18 As SpreadsheetCommandBarSubItem
    Friend WithEvents SpreadsheetCommandBarCheckItem17 As SpreadsheetCommandBarCheckItem
    Friend WithEvents SpreadsheetCommandBarCheckItem18 As SpreadsheetCommandBarCheckItem
    Friend WithEvents PageSetupPaperKindItem1 As PageSetupPaperKindItem
    Friend WithEvents SpreadsheetCommandBarSubItem19 As SpreadsheetCommandBarSubItem
    Friend WithEvents SpreadsheetCommandBarButtonItem106 As SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem107 As SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarCheckItem19 As SpreadsheetCommandBarCheckItem
    Friend WithEvents SpreadsheetCommandBarCheckItem20 As SpreadsheetCommandBarCheckItem
    Friend WithEvents SpreadsheetCommandBarCheckItem21 As SpreadsheetCommandBarCheckItem
    Friend WithEvents SpreadsheetCommandBarCheckItem22 As SpreadsheetCommandBarCheckItem
    Friend WithEvents SpreadsheetCommandBarSubItem20 As SpreadsheetCommandBarSubItem
    Friend WithEvents SpreadsheetCommandBarButtonItem108 As SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem109 As SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarSubItem21 As SpreadsheetCommandBarSubItem
    Friend WithEvents SpreadsheetCommandBarButtonItem110 As SpreadsheetCommandBarButtonItem
    Friend WithEvents SpreadsheetCommandBarButtonItem111 As SpreadsheetCommandBarButtonItem
    Friend WithEvents InsertRibbonPage1 As DevExpress.XtraSpreadsheet.UI.InsertRibbonPage
    Friend WithEvents TablesRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.TablesRibbonPageGroup
    Friend WithEvents IllustrationsRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.IllustrationsRibbonPageGroup
    Friend WithEvents ChartsRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.ChartsRibbonPageGroup
    Friend WithEvents LinksRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.LinksRibbonPageGroup
    Friend WithEvents SymbolsRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.SymbolsRibbonPageGroup
    Friend WithEvents PageLayoutRibbonPage1 As DevExpress.XtraSpreadsheet.UI.PageLayoutRibbonPage
    Friend WithEvents PageSetupRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.PageSetupRibbonPageGroup
    Friend WithEvents PageSetupShowRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.PageSetupShowRibbonPageGroup
    Friend WithEvents PageSetupPrintRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.PageSetupPrintRibbonPageGroup
    Friend WithEvents ArrangeRibbonPageGroup1 As DevExpress.XtraSpreadsheet.UI.ArrangeRibbonPageGroup
    Friend WithEvents ApplicationMenu1 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents rbPageSetup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents sbFileName As DevExpress.XtraBars.BarStaticItem
    Private WithEvents StylesRibbonPageGroup1 As StylesRibbonPageGroup
    Friend WithEvents rmExport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rpReports As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rgReport As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgHelp As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rbNewReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbSaveSetup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbLoadSetup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbSaveReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbOpenReport As DevExpress.XtraBars.BarButtonItem

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.SS1 = New DevExpress.XtraSpreadsheet.SpreadsheetControl()
        Me.OpenDialog = New System.Windows.Forms.OpenFileDialog()
        Me.SaveDialog = New System.Windows.Forms.SaveFileDialog()
        Me.RibbonControl1 = New DevExpress.XtraBars.Ribbon.RibbonControl()
        Me.rpReports = New DevExpress.XtraBars.Ribbon.RibbonPage("Reports")
        Me.rgReport = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Report")
        Me.rgPrintExport = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Print and Export")
        Me.rgZoom = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Zoom")
        Me.rgChart = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Chart")
        Me.rgHelp = New DevExpress.XtraBars.Ribbon.RibbonPageGroup("Help")
        Me.rbNewReport = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "New Report"}
        Me.rbSaveSetup = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Save Setup"}
        Me.rbLoadSetup = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Open Setup"}
        Me.rbSaveReport = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Save Report"}
        Me.rbOpenReport = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Open Report"}
        Me.rbSaveAs = New DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem() With {.Caption = "Save As", .CommandName = "FileSaveAs", .SpreadsheetControl = Me.SS1}
        Me.rbPageSetup = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Print Setup"}
        Me.rmExport = New DevExpress.XtraBars.BarSubItem() With {.Caption = "Export"}
        Me.rbExportExcel = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Excel"}
        Me.rbExportHTML = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "HTML"}
        Me.rbExportPDF = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "PDF"}
        Me.rbZoomIn = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Zoom In"}
        Me.rbZoomOut = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Zoom Out"}
        Me.rbCreateChart = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Create Chart"}
        Me.rmHelp = New DevExpress.XtraBars.BarSubItem() With {.Caption = "Help"}
        Me.rbHelp = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Help"}
        Me.rbBrowseHelp = New DevExpress.XtraBars.BarButtonItem() With {.Caption = "Browse Help Files"}
        Me.sbFileName = New DevExpress.XtraBars.BarStaticItem()
        Me.SuspendLayout()
        Me.RibbonControl1.Items.AddRange(New DevExpress.XtraBars.BarItem() {Me.rbNewReport, Me.rbSaveSetup, Me.rbLoadSetup, Me.rbSaveReport, Me.rbOpenReport, Me.rbSaveAs, Me.rbPageSetup, Me.rmExport, Me.rbExportExcel, Me.rbExportHTML, Me.rbExportPDF, Me.rbZoomIn, Me.rbZoomOut, Me.rbCreateChart, Me.rmHelp, Me.rbHelp, Me.rbBrowseHelp, Me.sbFileName})
        Me.RibbonControl1.Pages.Add(Me.rpReports)
        Me.rpReports.Groups.AddRange(New DevExpress.XtraBars.Ribbon.RibbonPageGroup() {Me.rgReport, Me.rgPrintExport, Me.rgZoom, Me.rgChart, Me.rgHelp})
        Me.rgReport.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.rbNewReport, Me.rbSaveSetup, Me.rbLoadSetup, Me.rbSaveReport, Me.rbOpenReport, Me.rbSaveAs, Me.sbFileName})
        Me.rmExport.AddItems(New DevExpress.XtraBars.BarItem() {Me.rbExportExcel, Me.rbExportHTML, Me.rbExportPDF})
        Me.rgPrintExport.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.rbPageSetup, Me.rmExport})
        Me.rgZoom.ItemLinks.AddRange(New DevExpress.XtraBars.BarItem() {Me.rbZoomIn, Me.rbZoomOut})
        Me.rgChart.ItemLinks.Add(Me.rbCreateChart)
        Me.rmHelp.AddItems(New DevExpress.XtraBars.BarItem() {Me.rbHelp, Me.rbBrowseHelp})
        Me.rgHelp.ItemLinks.Add(Me.rmHelp)
        Me.SS1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Controls.Add(Me.SS1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "ExcelReports"
        Me.Size = New System.Drawing.Size(900, 600)
        Me.ResumeLayout(False)
    End Sub
End Class
