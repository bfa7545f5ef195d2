' Stand-in for DevExpress.XtraEditors.Repository.RepositoryItemZoomTrackBar: zoom track bar editor settings (kept only).
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemZoomTrackBar
        Inherits RepositoryItem
        Public Property LargeChange As Integer
        Public Property SmallChange As Integer
        Public Property Maximum As Integer
        Public Property Minimum As Integer
        Public Property Middle As Integer
        Public Property ScrollThumbStyle As ScrollThumbStyle
    End Class
End Namespace
