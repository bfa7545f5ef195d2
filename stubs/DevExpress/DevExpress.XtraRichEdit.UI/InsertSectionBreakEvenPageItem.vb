' Stand-in for DevExpress.XtraRichEdit.UI.InsertSectionBreakEvenPageItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertSectionBreakEvenPageItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
