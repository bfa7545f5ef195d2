' Stand-in for DevExpress.XtraRichEdit.UI.ChangeTableBorderLineWeightItem: a rich-text ribbon command; a plain BarEditItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeTableBorderLineWeightItem
        Inherits DevExpress.XtraBars.BarEditItem
    End Class
End Namespace
