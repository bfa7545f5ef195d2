' Stand-in for DevExpress.XtraCharts.UI.CreateBarBaseItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateBarBaseItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
