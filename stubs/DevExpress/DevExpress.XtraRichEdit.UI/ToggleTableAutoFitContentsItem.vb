' Stand-in for DevExpress.XtraRichEdit.UI.ToggleTableAutoFitContentsItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleTableAutoFitContentsItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
