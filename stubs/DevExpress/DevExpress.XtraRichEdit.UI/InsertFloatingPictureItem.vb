' Stand-in for DevExpress.XtraRichEdit.UI.InsertFloatingPictureItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertFloatingPictureItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
