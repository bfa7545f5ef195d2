' Stand-in for DevExpress.XtraRichEdit.UI.ToggleShowVerticalRulerItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleShowVerticalRulerItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
