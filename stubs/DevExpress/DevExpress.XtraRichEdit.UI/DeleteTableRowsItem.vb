' Stand-in for DevExpress.XtraRichEdit.UI.DeleteTableRowsItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class DeleteTableRowsItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
