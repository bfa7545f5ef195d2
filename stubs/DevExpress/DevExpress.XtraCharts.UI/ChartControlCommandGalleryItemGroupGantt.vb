' Stand-in for DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupGantt: a gallery item group.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartControlCommandGalleryItemGroupGantt
        Inherits DevExpress.XtraBars.Ribbon.GalleryItemGroup
    End Class
End Namespace
