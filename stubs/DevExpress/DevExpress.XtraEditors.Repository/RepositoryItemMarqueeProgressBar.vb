' Stand-in for DevExpress.XtraEditors.Repository.RepositoryItemMarqueeProgressBar: marquee bar settings (kept only).
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemMarqueeProgressBar
        Inherits RepositoryItem
        Public Property MarqueeAnimationSpeed As Integer = 100
        Public Property ShowTitle As Boolean
        Public Property Stopped As Boolean
        Public Property ProgressViewStyle As Integer
    End Class
End Namespace
