' Stand-in for DevExpress.XtraRichEdit.UI.UpdateTableOfContentsItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class UpdateTableOfContentsItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
