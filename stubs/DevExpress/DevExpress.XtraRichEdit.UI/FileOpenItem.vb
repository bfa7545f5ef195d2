' Stand-in for DevExpress.XtraRichEdit.UI.FileOpenItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class FileOpenItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
