' Stand-in for DevExpress.XtraRichEdit.UI.GoToPageFooterItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class GoToPageFooterItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
