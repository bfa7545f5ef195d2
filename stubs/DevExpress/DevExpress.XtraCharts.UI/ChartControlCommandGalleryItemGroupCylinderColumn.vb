' Stand-in for DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupCylinderColumn: a gallery item group.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartControlCommandGalleryItemGroupCylinderColumn
        Inherits DevExpress.XtraBars.Ribbon.GalleryItemGroup
    End Class
End Namespace
