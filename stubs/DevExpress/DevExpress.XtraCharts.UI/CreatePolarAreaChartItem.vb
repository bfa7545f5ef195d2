' Stand-in for DevExpress.XtraCharts.UI.CreatePolarAreaChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreatePolarAreaChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
