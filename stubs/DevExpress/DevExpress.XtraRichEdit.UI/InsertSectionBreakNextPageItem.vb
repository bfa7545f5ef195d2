' Stand-in for DevExpress.XtraRichEdit.UI.InsertSectionBreakNextPageItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertSectionBreakNextPageItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
