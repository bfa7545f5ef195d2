' Stand-in for DevExpress.XtraCharts.UI.CreatePieBaseItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraCharts.UI
    Public Class CreatePieBaseItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
