' Stand-in for DevExpress.XtraRichEdit.UI.SelectTableElementsItem: a rich-text ribbon command; a plain BarSubItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SelectTableElementsItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
