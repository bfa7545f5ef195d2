' Stand-in for DevExpress.Snap.Extensions.UI.MailMergeCurrentRecordItem: a ribbon command; a plain BarEditItem.
Namespace DevExpress.Snap.Extensions.UI
    Public Class MailMergeCurrentRecordItem
        Inherits DevExpress.XtraBars.BarEditItem
    End Class
End Namespace
