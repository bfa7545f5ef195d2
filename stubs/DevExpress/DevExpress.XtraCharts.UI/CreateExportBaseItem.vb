' Stand-in for DevExpress.XtraCharts.UI.CreateExportBaseItem: the sub-menu "Export" of the chart commands.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateExportBaseItem
        Inherits DevExpress.XtraBars.BarSubItem
        Public Sub New()
            Caption = "Export"
        End Sub
    End Class
End Namespace
