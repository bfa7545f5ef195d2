' Stand-in for DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class SpreadsheetCommandBarButtonItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
