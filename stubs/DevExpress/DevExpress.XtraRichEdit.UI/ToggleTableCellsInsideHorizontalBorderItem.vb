' Stand-in for DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideHorizontalBorderItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleTableCellsInsideHorizontalBorderItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
