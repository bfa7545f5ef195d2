' Stand-in for DevExpress.XtraRichEdit.UI.InsertPageBreakItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertPageBreakItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
