' Stand-in for DevExpress.XtraRichEdit.UI.ToggleShowTableGridLinesItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleShowTableGridLinesItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
