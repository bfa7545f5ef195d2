' Stand-in for DevExpress.XtraCharts.UI.ExportToMHTChartItem: the chart command "Export to MHT" (the chart data as text).
Namespace DevExpress.XtraCharts.UI
    Public Class ExportToMHTChartItem
        Inherits ChartCommandItem
        Public Sub New()
            MyBase.New("Export to MHT", Sub(c) Export("MHT File (*.mht)|*.mht", AddressOf c.ExportToMht))
        End Sub
    End Class
End Namespace
