' Stand-in for DevExpress.XtraRichEdit.UI.ToggleTableCellsTopBorderItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleTableCellsTopBorderItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
