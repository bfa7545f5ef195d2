' Stand-in for DevExpress.XtraRichEdit.UI.GoToNextHeaderFooterItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class GoToNextHeaderFooterItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
