' Stand-in for DevExpress.XtraCharts.UI.CreateExportToImageBaseItem: the sub-menu "Export to Image" of the chart commands.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateExportToImageBaseItem
        Inherits DevExpress.XtraBars.BarSubItem
        Public Sub New()
            Caption = "Export to Image"
        End Sub
    End Class
End Namespace
