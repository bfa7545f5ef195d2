' Stand-in for DevExpress.XtraCharts.UI.ExportToHTMLChartItem: the chart command "Export to HTML" (the chart data as text).
Namespace DevExpress.XtraCharts.UI
    Public Class ExportToHTMLChartItem
        Inherits ChartCommandItem
        Public Sub New()
            MyBase.New("Export to HTML", Sub(c) Export("HTML File (*.html)|*.html", AddressOf c.ExportToHtml))
        End Sub
    End Class
End Namespace
