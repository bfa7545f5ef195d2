' Stand-in for DevExpress.XtraNavBar.NavBarItemLink: an item placed in a navigation group.
Namespace DevExpress.XtraNavBar
    Public Class NavBarItemLink
        Public Sub New(item As NavBarItem)
            Me.Item = item
        End Sub
        Public ReadOnly Property Item As NavBarItem
        Public ReadOnly Property Caption As String
            Get
                Return Item.Caption
            End Get
        End Property
        Public Property Visible As Boolean = True
        Public Property Group As NavBarGroup
    End Class
End Namespace
