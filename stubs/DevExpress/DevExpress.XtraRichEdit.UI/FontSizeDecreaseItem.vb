' Stand-in for DevExpress.XtraRichEdit.UI.FontSizeDecreaseItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class FontSizeDecreaseItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
