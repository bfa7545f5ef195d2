' Stand-in for DevExpress.XtraRichEdit.UI.InsertBreakItem: a rich-text ribbon command; a plain BarSubItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertBreakItem
        Inherits DevExpress.XtraBars.BarSubItem
    End Class
End Namespace
