' Stand-in for DevExpress.XtraRichEdit.UI.SetFloatingObjectMiddleLeftAlignmentItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetFloatingObjectMiddleLeftAlignmentItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
