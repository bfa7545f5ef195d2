' Stand-in for DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DColumn: a gallery item group.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartControlCommandGalleryItemGroup3DColumn
        Inherits DevExpress.XtraBars.Ribbon.GalleryItemGroup
    End Class
End Namespace
