' Stand-in for DevExpress.XtraRichEdit.UI.ClearFormattingItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ClearFormattingItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
