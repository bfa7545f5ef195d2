' Stand-in for DevExpress.XtraRichEdit.UI.InsertPictureItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertPictureItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
