' Stand-in for DevExpress.XtraRichEdit.UI.ToggleFirstColumnItem: a rich-text ribbon command; a plain BarCheckItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleFirstColumnItem
        Inherits DevExpress.XtraBars.BarCheckItem
    End Class
End Namespace
