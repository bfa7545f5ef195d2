' Stand-in for DevExpress.XtraBars.Ribbon.ApplicationMenu: the application (File) menu of a ribbon; shown as its first tab.
Namespace DevExpress.XtraBars.Ribbon
    Public Class ApplicationMenu
        Inherits DevExpress.XtraBars.PopupMenu
        Public Sub New()
        End Sub
        Public Sub New(container As System.ComponentModel.IContainer)
            MyBase.New(container)
        End Sub
        Public Property ShowRightPane As Boolean
        Public Property RightPaneControlContainer As Object
        Public Property BottomPaneControlContainer As Object
    End Class
End Namespace
