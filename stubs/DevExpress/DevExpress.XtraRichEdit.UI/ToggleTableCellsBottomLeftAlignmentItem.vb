' Stand-in for DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomLeftAlignmentItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleTableCellsBottomLeftAlignmentItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
