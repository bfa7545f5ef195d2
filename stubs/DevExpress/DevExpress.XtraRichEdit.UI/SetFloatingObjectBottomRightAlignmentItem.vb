' Stand-in for DevExpress.XtraRichEdit.UI.SetFloatingObjectBottomRightAlignmentItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetFloatingObjectBottomRightAlignmentItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
