' Stand-in for DevExpress.XtraRichEdit.UI.RemoveSpacingAfterParagraphItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class RemoveSpacingAfterParagraphItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
