' Stand-in for DevExpress.XtraRichEdit.UI.ShowLineNumberingFormItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ShowLineNumberingFormItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
