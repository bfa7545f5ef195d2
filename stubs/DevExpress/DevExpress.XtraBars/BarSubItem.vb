' Stand-in for DevExpress.XtraBars.BarSubItem: a sub-menu of bar items.
Namespace DevExpress.XtraBars
    Public Class BarSubItem
        Inherits BarLinkContainerItem
        Public Sub New()
        End Sub
        Public Sub New(manager As BarManager, caption As String)
            Me.Manager = manager
            Me.Caption = caption
            If manager IsNot Nothing Then manager.Items.Add(Me)
        End Sub
        Public Property MenuDrawMode As MenuDrawMode
        Public Property ShowNavigationHeader As DevExpress.Utils.DefaultBoolean
    End Class
End Namespace
