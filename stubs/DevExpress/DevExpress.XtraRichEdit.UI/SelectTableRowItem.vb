' Stand-in for DevExpress.XtraRichEdit.UI.SelectTableRowItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SelectTableRowItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
