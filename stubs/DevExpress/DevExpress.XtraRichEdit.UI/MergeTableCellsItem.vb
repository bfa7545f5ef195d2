' Stand-in for DevExpress.XtraRichEdit.UI.MergeTableCellsItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class MergeTableCellsItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
