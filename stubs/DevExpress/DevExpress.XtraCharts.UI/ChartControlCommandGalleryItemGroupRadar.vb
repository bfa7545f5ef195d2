' Stand-in for DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRadar: a gallery item group.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartControlCommandGalleryItemGroupRadar
        Inherits DevExpress.XtraBars.Ribbon.GalleryItemGroup
    End Class
End Namespace
