' Stand-in for DevExpress.XtraCharts.UI.ChangeAppearanceGalleryBaseItem: a ribbon command; a plain RibbonGalleryBarItem.
Namespace DevExpress.XtraCharts.UI
    Public Class ChangeAppearanceGalleryBaseItem
        Inherits DevExpress.XtraBars.RibbonGalleryBarItem
    End Class
End Namespace
