' Stand-in for DevExpress.Snap.Extensions.UI.MailMergeDataSourceItem: a ribbon command; a plain BarButtonItem.
Namespace DevExpress.Snap.Extensions.UI
    Public Class MailMergeDataSourceItem
        Inherits DevExpress.XtraBars.BarButtonItem
    End Class
End Namespace
