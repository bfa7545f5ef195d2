' Stand-in for DevExpress.XtraRichEdit.UI.ToggleFirstRowItem: a rich-text ribbon command; a plain BarCheckItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleFirstRowItem
        Inherits DevExpress.XtraBars.BarCheckItem
    End Class
End Namespace
