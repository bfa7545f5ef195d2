' Stand-in for DevExpress.XtraCharts.UI.ExportToHTMLChartItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraCharts.UI
    Public Class ExportToHTMLChartItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
