' Stand-in for DevExpress.XtraCharts.UI.ChangePaletteGalleryBaseItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraCharts.UI
    Public Class ChangePaletteGalleryBaseItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
