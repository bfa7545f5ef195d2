' Stand-in for DevExpress.XtraRichEdit.UI.AddSpacingBeforeParagraphItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class AddSpacingBeforeParagraphItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
