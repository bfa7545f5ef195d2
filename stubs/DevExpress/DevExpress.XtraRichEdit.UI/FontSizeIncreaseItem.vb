' Stand-in for DevExpress.XtraRichEdit.UI.FontSizeIncreaseItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class FontSizeIncreaseItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
