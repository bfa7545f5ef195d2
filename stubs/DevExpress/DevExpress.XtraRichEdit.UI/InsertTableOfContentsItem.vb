' Stand-in for DevExpress.XtraRichEdit.UI.InsertTableOfContentsItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertTableOfContentsItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
