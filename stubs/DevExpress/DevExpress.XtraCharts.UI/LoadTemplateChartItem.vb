' Stand-in for DevExpress.XtraCharts.UI.LoadTemplateChartItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraCharts.UI
    Public Class LoadTemplateChartItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
