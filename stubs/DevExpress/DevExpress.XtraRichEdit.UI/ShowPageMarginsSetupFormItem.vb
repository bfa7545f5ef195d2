' Stand-in for DevExpress.XtraRichEdit.UI.ShowPageMarginsSetupFormItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ShowPageMarginsSetupFormItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
