' Stand-in for DevExpress.XtraRichEdit.UI.ShowAllFieldCodesItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ShowAllFieldCodesItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
