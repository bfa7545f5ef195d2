' Stand-in for DevExpress.XtraRichEdit.UI.ChangeTableBorderColorItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeTableBorderColorItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
