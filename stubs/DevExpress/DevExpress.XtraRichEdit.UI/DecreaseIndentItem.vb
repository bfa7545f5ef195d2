' Stand-in for DevExpress.XtraRichEdit.UI.DecreaseIndentItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class DecreaseIndentItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
