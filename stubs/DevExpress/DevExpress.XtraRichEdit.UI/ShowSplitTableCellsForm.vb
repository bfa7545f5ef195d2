' Stand-in for DevExpress.XtraRichEdit.UI.ShowSplitTableCellsForm: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ShowSplitTableCellsForm
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
