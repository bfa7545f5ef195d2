' Stand-in for DevExpress.XtraSpreadsheet.UI.SpreadsheetCommandBarButtonGalleryDropDownItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraSpreadsheet.UI
    Public Class SpreadsheetCommandBarButtonGalleryDropDownItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
