' Stand-in for DevExpress.XtraRichEdit.UI.ChangeSectionPaperKindItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeSectionPaperKindItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
