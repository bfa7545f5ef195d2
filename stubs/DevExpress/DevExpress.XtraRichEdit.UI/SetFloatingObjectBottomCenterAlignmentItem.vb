' Stand-in for DevExpress.XtraRichEdit.UI.SetFloatingObjectBottomCenterAlignmentItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetFloatingObjectBottomCenterAlignmentItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
