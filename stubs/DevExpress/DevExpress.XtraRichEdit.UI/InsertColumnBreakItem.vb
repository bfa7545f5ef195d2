' Stand-in for DevExpress.XtraRichEdit.UI.InsertColumnBreakItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertColumnBreakItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
