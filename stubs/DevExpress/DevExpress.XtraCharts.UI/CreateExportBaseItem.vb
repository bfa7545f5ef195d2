' Stand-in for DevExpress.XtraCharts.UI.CreateExportBaseItem: a ribbon command; a plain BarSubItem.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateExportBaseItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
