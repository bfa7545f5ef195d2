' Stand-in for DevExpress.XtraRichEdit.UI.ChangeFontBackColorItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeFontBackColorItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
