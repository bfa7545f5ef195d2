' Stand-in for DevExpress.XtraRichEdit.UI.ToggleFontItalicItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleFontItalicItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
