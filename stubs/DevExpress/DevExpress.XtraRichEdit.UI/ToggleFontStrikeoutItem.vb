' Stand-in for DevExpress.XtraRichEdit.UI.ToggleFontStrikeoutItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleFontStrikeoutItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
