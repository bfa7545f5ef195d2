' Stand-in for DevExpress.XtraRichEdit.UI.CheckSpellingItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class CheckSpellingItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
