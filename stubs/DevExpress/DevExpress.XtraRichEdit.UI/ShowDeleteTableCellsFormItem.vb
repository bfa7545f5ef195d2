' Stand-in for DevExpress.XtraRichEdit.UI.ShowDeleteTableCellsFormItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ShowDeleteTableCellsFormItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
