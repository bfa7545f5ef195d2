' Stand-in for DevExpress.XtraRichEdit.UI.GalleryChangeStyleItem: a rich-text ribbon command; a plain RibbonGalleryBarItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class GalleryChangeStyleItem
        Inherits DevExpress.XtraBars.RibbonGalleryBarItem
    End Class
End Namespace
