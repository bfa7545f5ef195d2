' Stand-in for DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleLeftAlignmentItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleTableCellsMiddleLeftAlignmentItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
