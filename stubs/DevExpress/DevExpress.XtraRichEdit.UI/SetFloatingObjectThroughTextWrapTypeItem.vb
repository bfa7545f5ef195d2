' Stand-in for DevExpress.XtraRichEdit.UI.SetFloatingObjectThroughTextWrapTypeItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetFloatingObjectThroughTextWrapTypeItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
