' Stand-in for DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DArea: a gallery item group.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartControlCommandGalleryItemGroup2DArea
        Inherits DevExpress.XtraBars.Ribbon.GalleryItemGroup
    End Class
End Namespace
