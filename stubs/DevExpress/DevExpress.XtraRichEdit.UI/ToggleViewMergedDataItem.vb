' Stand-in for DevExpress.XtraRichEdit.UI.ToggleViewMergedDataItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleViewMergedDataItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
