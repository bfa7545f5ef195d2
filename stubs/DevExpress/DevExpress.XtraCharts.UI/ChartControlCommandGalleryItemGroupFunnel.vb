' Stand-in for DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFunnel: a gallery item group.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartControlCommandGalleryItemGroupFunnel
        Inherits DevExpress.XtraBars.Ribbon.GalleryItemGroup
    End Class
End Namespace
