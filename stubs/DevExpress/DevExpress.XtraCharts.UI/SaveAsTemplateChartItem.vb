' Stand-in for DevExpress.XtraCharts.UI.SaveAsTemplateChartItem: the chart command "Save As Template" (the series and points to a file).
Namespace DevExpress.XtraCharts.UI
    Public Class SaveAsTemplateChartItem
        Inherits ChartCommandItem
        Public Sub New()
            MyBase.New("Save As Template", Sub(c) WithFile(New System.Windows.Forms.SaveFileDialog With {.Filter = "Chart Template (*.xtc)|*.xtc"}, AddressOf c.SaveToFile))
        End Sub
    End Class
End Namespace
