' Stand-in for DevExpress.XtraRichEdit.UI.IncreaseIndentItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class IncreaseIndentItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
