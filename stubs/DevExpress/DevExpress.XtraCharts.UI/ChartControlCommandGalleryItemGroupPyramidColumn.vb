' Stand-in for DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPyramidColumn: a gallery item group.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartControlCommandGalleryItemGroupPyramidColumn
        Inherits DevExpress.XtraBars.Ribbon.GalleryItemGroup
    End Class
End Namespace
