' Stand-in for DevExpress.XtraRichEdit.UI.ChangeTextCaseItem: a rich-text ribbon command; a plain BarSubItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeTextCaseItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
