' Stand-in for DevExpress.XtraRichEdit.UI.SelectTableCellItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SelectTableCellItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
