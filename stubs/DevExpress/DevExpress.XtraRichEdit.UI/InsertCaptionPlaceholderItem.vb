' Stand-in for DevExpress.XtraRichEdit.UI.InsertCaptionPlaceholderItem: a rich-text ribbon command; a plain BarSubItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertCaptionPlaceholderItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
