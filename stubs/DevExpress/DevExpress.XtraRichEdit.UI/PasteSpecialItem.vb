' Stand-in for DevExpress.XtraRichEdit.UI.PasteSpecialItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class PasteSpecialItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
