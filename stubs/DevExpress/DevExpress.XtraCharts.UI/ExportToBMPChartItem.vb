' Stand-in for DevExpress.XtraCharts.UI.ExportToBMPChartItem: the chart command "BMP Image" (the chart drawn into an image file).
Namespace DevExpress.XtraCharts.UI
    Public Class ExportToBMPChartItem
        Inherits ChartCommandItem
        Public Sub New()
            MyBase.New("BMP Image", Sub(c) Export("BMP Image (*.bmp)|*.bmp", Sub(file) c.ExportToImage(file, System.Drawing.Imaging.ImageFormat.Bmp)))
        End Sub
    End Class
End Namespace
