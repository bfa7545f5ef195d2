' Stand-in for DevExpress.XtraCharts.UI.SaveAsTemplateChartItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraCharts.UI
    Public Class SaveAsTemplateChartItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
