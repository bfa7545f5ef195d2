' Stand-in for DevExpress.XtraRichEdit.UI.InsertSymbolItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertSymbolItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
