' Stand-in for DevExpress.XtraRichEdit.UI.ChangeFloatingObjectAlignmentItem: a rich-text ribbon command; a plain BarSubItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeFloatingObjectAlignmentItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
