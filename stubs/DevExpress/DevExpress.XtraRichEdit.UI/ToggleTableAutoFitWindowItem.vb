' Stand-in for DevExpress.XtraRichEdit.UI.ToggleTableAutoFitWindowItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleTableAutoFitWindowItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
