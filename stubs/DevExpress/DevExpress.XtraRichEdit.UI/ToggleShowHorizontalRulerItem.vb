' Stand-in for DevExpress.XtraRichEdit.UI.ToggleShowHorizontalRulerItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleShowHorizontalRulerItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
