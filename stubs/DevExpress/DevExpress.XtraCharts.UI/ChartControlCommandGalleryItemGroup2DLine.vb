' Stand-in for DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DLine: a gallery item group.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartControlCommandGalleryItemGroup2DLine
        Inherits DevExpress.XtraBars.Ribbon.GalleryItemGroup
    End Class
End Namespace
