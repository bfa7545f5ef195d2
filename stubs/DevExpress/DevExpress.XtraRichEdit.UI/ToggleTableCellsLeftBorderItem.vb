' Stand-in for DevExpress.XtraRichEdit.UI.ToggleTableCellsLeftBorderItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleTableCellsLeftBorderItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
