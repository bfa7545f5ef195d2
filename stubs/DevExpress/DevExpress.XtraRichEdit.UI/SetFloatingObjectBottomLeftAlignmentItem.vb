' Stand-in for DevExpress.XtraRichEdit.UI.SetFloatingObjectBottomLeftAlignmentItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetFloatingObjectBottomLeftAlignmentItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
