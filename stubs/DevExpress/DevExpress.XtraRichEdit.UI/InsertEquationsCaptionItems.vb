' Stand-in for DevExpress.XtraRichEdit.UI.InsertEquationsCaptionItems: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class InsertEquationsCaptionItems
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
