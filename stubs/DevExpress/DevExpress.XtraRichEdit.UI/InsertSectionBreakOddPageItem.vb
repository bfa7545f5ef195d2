' Stand-in for DevExpress.XtraRichEdit.UI.InsertSectionBreakOddPageItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertSectionBreakOddPageItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
