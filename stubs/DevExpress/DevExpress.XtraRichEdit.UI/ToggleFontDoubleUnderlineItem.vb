' Stand-in for DevExpress.XtraRichEdit.UI.ToggleFontDoubleUnderlineItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleFontDoubleUnderlineItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
