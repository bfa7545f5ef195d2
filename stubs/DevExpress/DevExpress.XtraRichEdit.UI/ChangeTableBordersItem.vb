' Stand-in for DevExpress.XtraRichEdit.UI.ChangeTableBordersItem: a rich-text ribbon command; a plain BarSubItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeTableBordersItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
