' Stand-in for DevExpress.XtraRichEdit.UI.ToggleLastRowItem: a rich-text ribbon command; a plain BarCheckItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleLastRowItem
        Inherits DevExpress.XtraBars.BarCheckItem
    End Class
End Namespace
