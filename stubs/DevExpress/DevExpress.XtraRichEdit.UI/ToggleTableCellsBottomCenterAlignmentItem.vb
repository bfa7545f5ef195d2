' Stand-in for DevExpress.XtraRichEdit.UI.ToggleTableCellsBottomCenterAlignmentItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleTableCellsBottomCenterAlignmentItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
