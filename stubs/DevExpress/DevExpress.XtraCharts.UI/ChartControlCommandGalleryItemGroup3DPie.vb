' Stand-in for DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroup3DPie: a gallery item group.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartControlCommandGalleryItemGroup3DPie
        Inherits DevExpress.XtraBars.Ribbon.GalleryItemGroup
    End Class
End Namespace
