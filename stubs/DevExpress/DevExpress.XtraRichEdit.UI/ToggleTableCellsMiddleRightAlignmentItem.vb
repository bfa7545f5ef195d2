' Stand-in for DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleRightAlignmentItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleTableCellsMiddleRightAlignmentItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
