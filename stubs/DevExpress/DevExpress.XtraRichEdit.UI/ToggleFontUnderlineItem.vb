' Stand-in for DevExpress.XtraRichEdit.UI.ToggleFontUnderlineItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleFontUnderlineItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
