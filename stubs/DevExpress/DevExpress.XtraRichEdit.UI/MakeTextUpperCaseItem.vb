' Stand-in for DevExpress.XtraRichEdit.UI.MakeTextUpperCaseItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class MakeTextUpperCaseItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
