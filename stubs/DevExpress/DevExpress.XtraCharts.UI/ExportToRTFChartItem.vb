' Stand-in for DevExpress.XtraCharts.UI.ExportToRTFChartItem: the chart command "Export to RTF" (the chart data as text).
Namespace DevExpress.XtraCharts.UI
    Public Class ExportToRTFChartItem
        Inherits ChartCommandItem
        Public Sub New()
            MyBase.New("Export to RTF", Sub(c) Export("RTF File (*.rtf)|*.rtf", AddressOf c.ExportToRtf))
        End Sub
    End Class
End Namespace
