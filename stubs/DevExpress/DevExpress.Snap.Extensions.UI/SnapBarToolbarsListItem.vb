' Stand-in for DevExpress.Snap.Extensions.UI.SnapBarToolbarsListItem: a ribbon command; a plain BarSubItem.
Namespace DevExpress.Snap.Extensions.UI
    Public Class SnapBarToolbarsListItem
        Inherits DevExpress.XtraBars.BarSubItem
        Public Property ShowToolbars As Boolean
        Public Property ShowDockPanels As Boolean
        Public Property ShowCustomizationItem As Boolean
    End Class
End Namespace
