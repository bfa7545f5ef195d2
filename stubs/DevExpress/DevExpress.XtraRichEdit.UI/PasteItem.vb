' Stand-in for DevExpress.XtraRichEdit.UI.PasteItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class PasteItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
