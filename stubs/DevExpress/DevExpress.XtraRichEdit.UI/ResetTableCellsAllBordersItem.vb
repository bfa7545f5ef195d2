' Stand-in for DevExpress.XtraRichEdit.UI.ResetTableCellsAllBordersItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ResetTableCellsAllBordersItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
