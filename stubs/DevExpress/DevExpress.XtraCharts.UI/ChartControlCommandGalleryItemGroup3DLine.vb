' Stand-in for DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DLine: a gallery item group.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartControlCommandGalleryItemGroup3DLine
        Inherits DevExpress.XtraBars.Ribbon.GalleryItemGroup
    End Class
End Namespace
