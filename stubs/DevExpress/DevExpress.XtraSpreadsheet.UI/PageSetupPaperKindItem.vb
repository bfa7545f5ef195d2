' Stand-in for DevExpress.XtraSpreadsheet.UI.PageSetupPaperKindItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class PageSetupPaperKindItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
