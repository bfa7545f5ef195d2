' Stand-in for DevExpress.XtraRichEdit.UI.ZoomInItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ZoomInItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
