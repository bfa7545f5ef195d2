' Stand-in for DevExpress.XtraCharts.UI.CreateLineBaseItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateLineBaseItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
