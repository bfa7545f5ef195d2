' Stand-in for DevExpress.XtraRichEdit.UI.ChangeSectionLineNumberingItem: a rich-text ribbon command; a plain BarSubItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeSectionLineNumberingItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
