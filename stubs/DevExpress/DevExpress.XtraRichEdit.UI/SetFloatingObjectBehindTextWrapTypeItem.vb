' Stand-in for DevExpress.XtraRichEdit.UI.SetFloatingObjectBehindTextWrapTypeItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetFloatingObjectBehindTextWrapTypeItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
