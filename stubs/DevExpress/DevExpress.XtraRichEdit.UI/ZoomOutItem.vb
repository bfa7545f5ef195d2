' Stand-in for DevExpress.XtraRichEdit.UI.ZoomOutItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ZoomOutItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
