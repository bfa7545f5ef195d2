' Stand-in for DevExpress.XtraRichEdit.UI.ChangeSectionColumnsItem: a rich-text ribbon command; a plain BarSubItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeSectionColumnsItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
