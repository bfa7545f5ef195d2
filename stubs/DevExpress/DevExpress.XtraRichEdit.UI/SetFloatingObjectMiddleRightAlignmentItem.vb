' Stand-in for DevExpress.XtraRichEdit.UI.SetFloatingObjectMiddleRightAlignmentItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetFloatingObjectMiddleRightAlignmentItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
