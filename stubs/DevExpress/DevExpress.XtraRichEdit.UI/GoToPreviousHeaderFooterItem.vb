' Stand-in for DevExpress.XtraRichEdit.UI.GoToPreviousHeaderFooterItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class GoToPreviousHeaderFooterItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
