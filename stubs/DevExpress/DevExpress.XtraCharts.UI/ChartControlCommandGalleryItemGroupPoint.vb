' Stand-in for DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPoint: a gallery item group.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartControlCommandGalleryItemGroupPoint
        Inherits DevExpress.XtraBars.Ribbon.GalleryItemGroup
    End Class
End Namespace
