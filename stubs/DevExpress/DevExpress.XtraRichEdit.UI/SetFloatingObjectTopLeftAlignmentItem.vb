' Stand-in for DevExpress.XtraRichEdit.UI.SetFloatingObjectTopLeftAlignmentItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class SetFloatingObjectTopLeftAlignmentItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
