' Stand-in for DevExpress.XtraBars.BarItemLink: an item placed in a bar, menu or ribbon group.
Namespace DevExpress.XtraBars
    Public Class BarItemLink
        Public Sub New(item As BarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As BarItem
        Public Property BeginGroup As Boolean
        Public Property Visible As Boolean = True
        Public ReadOnly Property Caption As String
            Get
                Return Item.Caption
            End Get
        End Property
    End Class
End Namespace
