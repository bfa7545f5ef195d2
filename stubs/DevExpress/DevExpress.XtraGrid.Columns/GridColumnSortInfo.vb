' Stand-in for DevExpress.XtraGrid.Columns.GridColumnSortInfo: a column and its sort order.
Namespace DevExpress.XtraGrid.Columns
    Public Class GridColumnSortInfo
        Public Sub New(column As GridColumn, sortOrder As DevExpress.Data.ColumnSortOrder)
            Me.Column = column
            Me.SortOrder = sortOrder
        End Sub
        Public ReadOnly Property Column As GridColumn
        Public ReadOnly Property SortOrder As DevExpress.Data.ColumnSortOrder
    End Class
    ''' <summary>The sorted columns of a view.</summary>
    Public Class GridColumnSortInfoCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridColumnSortInfo)
        Public Sub AddRange(infos As GridColumnSortInfo())
            For Each i In infos
                MyBase.Add(i)
                If i.Column IsNot Nothing Then i.Column.SortOrder = i.SortOrder
            Next
        End Sub
        ''' <summary>
        ''' Only stores the pair: the column's SortOrder stays as it was and no rows get sorted,
        ''' unlike DevExpress.
        ''' </summary>
        Public Shadows Function Add(column As GridColumn, sortOrder As DevExpress.Data.ColumnSortOrder) As GridColumnSortInfo
            Dim i As New GridColumnSortInfo(column, sortOrder)
            MyBase.Add(i)
            Return i
        End Function
    End Class
End Namespace
