' Stand-in for DevExpress.XtraTreeList.Nodes.TreeListNode: a tree node that keeps its column values and shows the first one.
Namespace DevExpress.XtraTreeList.Nodes
    Public Class TreeListNode
        Inherits System.Windows.Forms.TreeNode
        Private ReadOnly _values As Object()
        Public Sub New(values As Object())
            MyBase.New()
            _values = If(values, New Object() {})
            If _values.Length > 0 Then Text = CStr(_values(0) & "")
        End Sub
        Public Function GetValue(columnIndex As Integer) As Object
            If columnIndex < 0 OrElse columnIndex >= _values.Length Then Return Nothing
            Return _values(columnIndex)
        End Function
    End Class
End Namespace
