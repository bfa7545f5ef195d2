' Stand-in for DevExpress.XtraRichEdit.UI.ShowTablePropertiesFormItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ShowTablePropertiesFormItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
