' Stand-in for DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarCheckItem: a ribbon command; a plain BarCheckItem.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class SpreadsheetCommandBarCheckItem
        Inherits DevExpress.XtraBars.BarCheckItem
    End Class
End Namespace
