' Stand-in for DevExpress.XtraRichEdit.UI.ToggleLastColumnItem: a rich-text ribbon command; a plain BarCheckItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleLastColumnItem
        Inherits DevExpress.XtraBars.BarCheckItem
    End Class
End Namespace
