' Stand-in for DevExpress.XtraRichEdit.UI.DeleteTableElementsItem: a rich-text ribbon command; a plain BarSubItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class DeleteTableElementsItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
