' Stand-in for DevExpress.XtraRichEdit.UI.ChangeFontSizeItem: a rich-text ribbon command; a plain BarEditItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeFontSizeItem
        Inherits DevExpress.XtraBars.BarEditItem
    End Class
End Namespace
