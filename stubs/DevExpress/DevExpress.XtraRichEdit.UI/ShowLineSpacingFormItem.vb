' Stand-in for DevExpress.XtraRichEdit.UI.ShowLineSpacingFormItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ShowLineSpacingFormItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
