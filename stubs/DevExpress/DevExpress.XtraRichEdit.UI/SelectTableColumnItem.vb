' Stand-in for DevExpress.XtraRichEdit.UI.SelectTableColumnItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SelectTableColumnItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
