' Stand-in for DevExpress.XtraRichEdit.UI.ChangeTableCellsShadingItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeTableCellsShadingItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
