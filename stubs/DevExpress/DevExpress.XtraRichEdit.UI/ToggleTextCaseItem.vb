' Stand-in for DevExpress.XtraRichEdit.UI.ToggleTextCaseItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ToggleTextCaseItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
