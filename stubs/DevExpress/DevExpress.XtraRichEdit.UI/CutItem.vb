' Stand-in for DevExpress.XtraRichEdit.UI.CutItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class CutItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
