' Stand-in for DevExpress.XtraCharts.UI.ChartControlCommandGalleryItemGroupFinancial: a gallery item group.
Namespace DevExpress.XtraCharts.UI
    Public Class ChartControlCommandGalleryItemGroupFinancial
        Inherits DevExpress.XtraBars.Ribbon.GalleryItemGroup
    End Class
End Namespace
