' Stand-in for DevExpress.XtraRichEdit.UI.DeleteTableColumnsItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class DeleteTableColumnsItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
