' Stand-in for DevExpress.XtraNavBar.ComponentCollectionItem: the base of navbar groups and items, carrying the designer Name.
Namespace DevExpress.XtraNavBar
    Public Class ComponentCollectionItem
        Inherits System.ComponentModel.Component
        Public Property Name As String = ""
    End Class
End Namespace
