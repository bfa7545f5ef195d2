' Stand-in for DevExpress.XtraRichEdit.UI.FloatingObjectBringInFrontOfTextItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class FloatingObjectBringInFrontOfTextItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
