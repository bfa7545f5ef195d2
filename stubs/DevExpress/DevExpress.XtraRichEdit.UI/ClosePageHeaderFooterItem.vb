' Stand-in for DevExpress.XtraRichEdit.UI.ClosePageHeaderFooterItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ClosePageHeaderFooterItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
