' Stand-in for DevExpress.XtraCharts.UI.CreateDoughnutChartItem: a chart-type gallery item.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateDoughnutChartItem
        Inherits DevExpress.XtraBars.Ribbon.GalleryItem
    End Class
End Namespace
