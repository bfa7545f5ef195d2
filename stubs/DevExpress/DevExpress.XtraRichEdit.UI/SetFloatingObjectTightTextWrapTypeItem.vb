' Stand-in for DevExpress.XtraRichEdit.UI.SetFloatingObjectTightTextWrapTypeItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetFloatingObjectTightTextWrapTypeItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
