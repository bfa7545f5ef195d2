' Stand-in for DevExpress.XtraCharts.UI.CreateOtherSeriesTypesBaseItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraCharts.UI
    Public Class CreateOtherSeriesTypesBaseItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
