' Stand-in for DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupConeColumn: a gallery item group.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartControlCommandGalleryItemGroupConeColumn
        Inherits DevExpress.XtraBars.Ribbon.GalleryItemGroup
    End Class
End Namespace
