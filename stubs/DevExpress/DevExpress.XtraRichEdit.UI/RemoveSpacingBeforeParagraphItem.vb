' Stand-in for DevExpress.XtraRichEdit.UI.RemoveSpacingBeforeParagraphItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class RemoveSpacingBeforeParagraphItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
