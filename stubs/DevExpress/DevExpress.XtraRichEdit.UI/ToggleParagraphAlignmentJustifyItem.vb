' Stand-in for DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentJustifyItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleParagraphAlignmentJustifyItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
