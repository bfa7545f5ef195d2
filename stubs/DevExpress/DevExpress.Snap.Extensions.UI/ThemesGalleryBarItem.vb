' Stand-in for DevExpress.Snap.Extensions.UI.ThemesGalleryBarItem: a ribbon gallery item.
Namespace DevExpress.Snap.Extensions.UI
    Public Class ThemesGalleryBarItem
        Inherits DevExpress.XtraBars.RibbonGalleryBarItem
    End Class
End Namespace
