' Stand-in for DevExpress.XtraRichEdit.UI.ToggleTableCellsRightBorderItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleTableCellsRightBorderItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
