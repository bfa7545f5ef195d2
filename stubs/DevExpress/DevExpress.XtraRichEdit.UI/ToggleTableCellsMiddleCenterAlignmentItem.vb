' Stand-in for DevExpress.XtraRichEdit.UI.ToggleTableCellsMiddleCenterAlignmentItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleTableCellsMiddleCenterAlignmentItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
