' Stand-in for DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup2DColumn: a gallery item group.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartControlCommandGalleryItemGroup2DColumn
        Inherits DevExpress.XtraBars.Ribbon.GalleryItemGroup
    End Class
End Namespace
