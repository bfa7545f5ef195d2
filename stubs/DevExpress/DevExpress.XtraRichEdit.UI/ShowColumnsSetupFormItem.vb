' Stand-in for DevExpress.XtraRichEdit.UI.ShowColumnsSetupFormItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ShowColumnsSetupFormItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
