' Stand-in for DevExpress.XtraRichEdit.UI.ChangeFontNameItem: a rich-text ribbon command; a plain BarEditItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeFontNameItem
        Inherits DevExpress.XtraBars.BarEditItem
    End Class
End Namespace
