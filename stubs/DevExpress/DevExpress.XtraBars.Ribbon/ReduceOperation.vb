' Stand-in for DevExpress.XtraBars.Ribbon.ReduceOperation: how a ribbon page shrinks when narrow; plain settings.
Namespace DevExpress.XtraBars.Ribbon
    Public Class ReduceOperation
        Public Property Behavior As ReduceOperationBehavior
        Public Property Group As RibbonPageGroup
        Public Property ItemLinkIndex As Integer
        Public Property ItemLinksCount As Integer
        Public Property Operation As ReduceOperationType
    End Class
End Namespace
