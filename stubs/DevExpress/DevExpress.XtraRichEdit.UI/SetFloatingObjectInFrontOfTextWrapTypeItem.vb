' Stand-in for DevExpress.XtraRichEdit.UI.SetFloatingObjectInFrontOfTextWrapTypeItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetFloatingObjectInFrontOfTextWrapTypeItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
