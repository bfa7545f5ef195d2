' Stand-in for DevExpress.XtraCharts.UI.ExportToMHTChartItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraCharts.UI
    Public Class ExportToMHTChartItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
