' Stand-in for DevExpress.XtraRichEdit.UI.FileNewItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class FileNewItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
