' Stand-in for DevExpress.XtraRichEdit.UI.InsertBookmarkItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertBookmarkItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
