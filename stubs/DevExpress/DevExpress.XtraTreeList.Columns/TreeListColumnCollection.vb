' Stand-in for DevExpress.XtraTreeList.Columns.TreeListColumnCollection: the columns of a TreeList; Add() appends a new column.
Namespace DevExpress.XtraTreeList.Columns
    Public Class TreeListColumnCollection
        Inherits System.Collections.ObjectModel.Collection(Of TreeListColumn)
        Public Overloads Function Add() As TreeListColumn
            Dim col As New TreeListColumn()
            MyBase.Add(col)
            Return col
        End Function
    End Class
End Namespace
