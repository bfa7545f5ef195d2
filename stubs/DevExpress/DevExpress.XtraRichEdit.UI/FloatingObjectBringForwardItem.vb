' Stand-in for DevExpress.XtraRichEdit.UI.FloatingObjectBringForwardItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class FloatingObjectBringForwardItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
