' Stand-in for DevExpress.XtraCharts.UI.LoadTemplateChartItem: the chart command "Load Template" (the series and points from a file).
Namespace DevExpress.XtraCharts.UI
    Public Class LoadTemplateChartItem
        Inherits ChartCommandItem
        Public Sub New()
            MyBase.New("Load Template", Sub(c) WithFile(New System.Windows.Forms.OpenFileDialog With {.Filter = "Chart Template (*.xtc)|*.xtc"}, AddressOf c.LoadFromFile))
        End Sub
    End Class
End Namespace
