' Stand-in for DevExpress.XtraRichEdit.UI.InsertTableRowAboveItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertTableRowAboveItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
