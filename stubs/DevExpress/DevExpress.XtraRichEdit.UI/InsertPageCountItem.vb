' Stand-in for DevExpress.XtraRichEdit.UI.InsertPageCountItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertPageCountItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
