' Stand-in for DevExpress.XtraCharts.UI.CreateRotatedBarBaseItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateRotatedBarBaseItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
