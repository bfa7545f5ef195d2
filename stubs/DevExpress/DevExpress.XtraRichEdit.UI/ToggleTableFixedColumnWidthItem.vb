' Stand-in for DevExpress.XtraRichEdit.UI.ToggleTableFixedColumnWidthItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleTableFixedColumnWidthItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
