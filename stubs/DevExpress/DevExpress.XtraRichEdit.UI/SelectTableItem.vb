' Stand-in for DevExpress.XtraRichEdit.UI.SelectTableItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SelectTableItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
