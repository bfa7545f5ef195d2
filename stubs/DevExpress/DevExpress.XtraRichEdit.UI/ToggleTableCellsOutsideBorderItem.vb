' Stand-in for DevExpress.XtraRichEdit.UI.ToggleTableCellsOutsideBorderItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleTableCellsOutsideBorderItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
