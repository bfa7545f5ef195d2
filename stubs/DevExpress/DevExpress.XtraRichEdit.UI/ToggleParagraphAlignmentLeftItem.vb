' Stand-in for DevExpress.XtraRichEdit.UI.ToggleParagraphAlignmentLeftItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleParagraphAlignmentLeftItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
