' Stand-in for DevExpress.XtraCharts.UI.CreateAreaBaseItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateAreaBaseItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
