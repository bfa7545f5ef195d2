' Stand-in for DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomBorderItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleTableCellsBottomBorderItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
