' Stand-in for DevExpress.XtraTreeList.Columns.TreeListColumn: a tree list column's caption, order and tag.
Namespace DevExpress.XtraTreeList.Columns
    Public Class TreeListColumn
        Public Property Caption As String = ""
        Public Property VisibleIndex As Integer = -1
        Public Property Tag As Object
        Public Property FieldName As String = ""
    End Class
End Namespace
