' Stand-in for DevExpress.XtraRichEdit.UI.ToggleMultiLevelListItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleMultiLevelListItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
