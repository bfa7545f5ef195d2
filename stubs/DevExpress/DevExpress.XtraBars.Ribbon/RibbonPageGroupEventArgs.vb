' Stand-in for DevExpress.XtraBars.Ribbon.RibbonPageGroupEventArgs and its handler: the group whose caption button was clicked.
Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonPageGroupEventArgs
        Inherits EventArgs
        Public Sub New(group As RibbonPageGroup)
            Me.PageGroup = group
        End Sub
        Public ReadOnly Property PageGroup As RibbonPageGroup
    End Class
    Public Delegate Sub RibbonPageGroupEventHandler(sender As Object, e As RibbonPageGroupEventArgs)
End Namespace
