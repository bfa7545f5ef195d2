' Stand-in for DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideVerticalBorderItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleTableCellsInsideVerticalBorderItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
