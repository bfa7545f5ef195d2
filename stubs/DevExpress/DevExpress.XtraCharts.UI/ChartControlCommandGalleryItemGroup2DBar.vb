' Stand-in for DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DBar: a gallery item group.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartControlCommandGalleryItemGroup2DBar
        Inherits DevExpress.XtraBars.Ribbon.GalleryItemGroup
    End Class
End Namespace
