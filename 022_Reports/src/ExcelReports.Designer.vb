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
End Class
