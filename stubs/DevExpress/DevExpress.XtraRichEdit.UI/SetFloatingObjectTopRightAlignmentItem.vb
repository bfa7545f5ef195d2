' Stand-in for DevExpress.XtraRichEdit.UI.SetFloatingObjectTopRightAlignmentItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetFloatingObjectTopRightAlignmentItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
