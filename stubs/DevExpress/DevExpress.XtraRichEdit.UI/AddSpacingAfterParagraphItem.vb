' Stand-in for DevExpress.XtraRichEdit.UI.AddSpacingAfterParagraphItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class AddSpacingAfterParagraphItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
