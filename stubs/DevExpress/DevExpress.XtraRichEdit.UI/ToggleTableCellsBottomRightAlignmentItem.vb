' Stand-in for DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomRightAlignmentItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleTableCellsBottomRightAlignmentItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
