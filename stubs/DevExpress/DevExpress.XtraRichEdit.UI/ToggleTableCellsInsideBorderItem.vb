' Stand-in for DevExpress.XtraRichEdit.UI.ToggleTableCellsInsideBorderItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleTableCellsInsideBorderItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
