' Stand-in for DevExpress.XtraRichEdit.UI.MakeTextLowerCaseItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class MakeTextLowerCaseItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
