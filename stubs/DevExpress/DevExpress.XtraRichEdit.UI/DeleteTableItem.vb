' Stand-in for DevExpress.XtraRichEdit.UI.DeleteTableItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class DeleteTableItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
