' Stand-in for DevExpress.XtraRichEdit.UI.FloatingObjectBringToFrontItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class FloatingObjectBringToFrontItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
