' Stand-in for DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DArea: a gallery item group.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartControlCommandGalleryItemGroup3DArea
        Inherits DevExpress.XtraBars.Ribbon.GalleryItemGroup
    End Class
End Namespace
