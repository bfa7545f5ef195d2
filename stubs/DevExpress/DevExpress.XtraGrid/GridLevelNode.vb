' Stand-in for DevExpress.XtraGrid.GridLevelNode: a detail level of a grid (kept only).
Namespace DevExpress.XtraGrid
    Public Class GridLevelNode
        Public Property LevelTemplate As DevExpress.XtraGrid.Views.Base.BaseView
        Public Property RelationName As String = ""
        Public ReadOnly Property Nodes As New GridLevelNodeCollection()
    End Class
    ''' <summary>The detail levels below a level.</summary>
    Public Class GridLevelNodeCollection
        Inherits System.Collections.ObjectModel.Collection(Of GridLevelNode)
        Public Sub AddRange(nodes As GridLevelNode())
            For Each n In nodes
                Add(n)
            Next
        End Sub
    End Class
End Namespace
