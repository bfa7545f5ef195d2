' Stand-in for DevExpress.XtraRichEdit.UI.ToggleTableAutoFitItem: a rich-text ribbon command; a plain BarSubItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleTableAutoFitItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
