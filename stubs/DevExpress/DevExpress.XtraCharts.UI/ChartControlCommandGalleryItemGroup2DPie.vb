' Stand-in for DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DPie: a gallery item group.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartControlCommandGalleryItemGroup2DPie
        Inherits DevExpress.XtraBars.Ribbon.GalleryItemGroup
    End Class
End Namespace
