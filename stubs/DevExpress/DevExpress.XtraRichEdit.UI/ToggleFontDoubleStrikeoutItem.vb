' Stand-in for DevExpress.XtraRichEdit.UI.ToggleFontDoubleStrikeoutItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleFontDoubleStrikeoutItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
