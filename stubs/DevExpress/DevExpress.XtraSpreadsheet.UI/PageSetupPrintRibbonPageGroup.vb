' Stand-in for DevExpress.XtraSpreadsheet.UI.PageSetupPrintRibbonPageGroup: a ribbon page group.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class PageSetupPrintRibbonPageGroup
        Inherits DevExpress.XtraBars.Ribbon.RibbonPageGroup
    End Class
End Namespace
