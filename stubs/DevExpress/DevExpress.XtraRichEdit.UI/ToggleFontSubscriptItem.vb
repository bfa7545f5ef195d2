' Stand-in for DevExpress.XtraRichEdit.UI.ToggleFontSubscriptItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleFontSubscriptItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
