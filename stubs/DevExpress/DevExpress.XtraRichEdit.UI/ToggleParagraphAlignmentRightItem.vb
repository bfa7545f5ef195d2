' Stand-in for DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentRightItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleParagraphAlignmentRightItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
