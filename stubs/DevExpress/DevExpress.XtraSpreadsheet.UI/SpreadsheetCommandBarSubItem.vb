' Stand-in for DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarSubItem: a ribbon command; a plain BarSubItem.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class SpreadsheetCommandBarSubItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
