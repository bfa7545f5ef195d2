' Stand-in for DevExpress.XtraRichEdit.UI.ChangeRangeEditingPermissionsItem: a rich-text ribbon command; a plain BarButtonItem.
Namespace DevExpress.XtraRichEdit.UI
    Public Class ChangeRangeEditingPermissionsItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
