' Stand-in for DevExpress.XtraRichEdit.UI.ShowTableOptionsFormItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ShowTableOptionsFormItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
