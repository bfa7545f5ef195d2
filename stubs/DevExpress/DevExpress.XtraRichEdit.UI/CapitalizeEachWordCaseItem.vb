' Stand-in for DevExpress.XtraRichEdit.UI.CapitalizeEachWordCaseItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class CapitalizeEachWordCaseItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
