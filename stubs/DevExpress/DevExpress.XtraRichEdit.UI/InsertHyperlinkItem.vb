' Stand-in for DevExpress.XtraRichEdit.UI.InsertHyperlinkItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertHyperlinkItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
