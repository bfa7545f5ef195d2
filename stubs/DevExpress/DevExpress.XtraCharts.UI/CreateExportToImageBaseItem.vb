' Stand-in for DevExpress.XtraCharts.UI.CreateExportToImageBaseItem: a ribbon command; a plain BarSubItem.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateExportToImageBaseItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
