' Stand-in for DevExpress.XtraCharts.UI.CreatePolarLineChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreatePolarLineChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
