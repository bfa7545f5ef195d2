' Stand-in for DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupRange: a gallery item group.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartControlCommandGalleryItemGroupRange
        Inherits DevExpress.XtraBars.Ribbon.GalleryItemGroup
    End Class
End Namespace
