' Stand-in for DevExpress.XtraRichEdit.UI.ToggleShowWhitespaceItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleShowWhitespaceItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
