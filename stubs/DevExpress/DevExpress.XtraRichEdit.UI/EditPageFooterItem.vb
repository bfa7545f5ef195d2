' Stand-in for DevExpress.XtraRichEdit.UI.EditPageFooterItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class EditPageFooterItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
