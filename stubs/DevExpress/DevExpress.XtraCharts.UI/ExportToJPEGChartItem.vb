' Stand-in for DevExpress.XtraCharts.UI.ExportToJPEGChartItem: the chart command "JPEG Image" (the chart drawn into an image file).
Namespace DevExpress.XtraCharts.UI
    Public Class ExportToJPEGChartItem
        Inherits ChartCommandItem
        Public Sub New()
            MyBase.New("JPEG Image", Sub(c) Export("JPEG Image (*.jpeg)|*.jpeg", Sub(file) c.ExportToImage(file, System.Drawing.Imaging.ImageFormat.Jpeg)))
        End Sub
    End Class
End Namespace
