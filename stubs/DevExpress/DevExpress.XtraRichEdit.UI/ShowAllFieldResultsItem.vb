' Stand-in for DevExpress.XtraRichEdit.UI.ShowAllFieldResultsItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ShowAllFieldResultsItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
