' Stand-in for DevExpress.XtraRichEdit.UI.InsertTableColumnToLeftItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertTableColumnToLeftItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
