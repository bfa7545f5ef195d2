' Stand-in for DevExpress.XtraRichEdit.UI.SetFloatingObjectSquareTextWrapTypeItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetFloatingObjectSquareTextWrapTypeItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
