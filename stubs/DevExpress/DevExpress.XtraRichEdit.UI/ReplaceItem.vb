' Stand-in for DevExpress.XtraRichEdit.UI.ReplaceItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ReplaceItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
