' Stand-in for DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupPolar: a gallery item group.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartControlCommandGalleryItemGroupPolar
        Inherits DevExpress.XtraBars.Ribbon.GalleryItemGroup
    End Class
End Namespace
