' Stand-in for DevExpress.XtraRichEdit.UI.ChangeSectionPageOrientationItem: a rich-text ribbon command; a plain BarSubItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeSectionPageOrientationItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
