' Stand-in for DevExpress.XtraRichEdit.UI.ToggleTableCellsAllBordersItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleTableCellsAllBordersItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
