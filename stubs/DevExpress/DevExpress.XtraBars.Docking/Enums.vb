' Stand-in for the DevExpress.XtraBars.Docking enums and event arguments.
Namespace DevExpress.XtraBars.Docking
    Public Enum DockingStyle
        Float = 0
        Top = 1
        Bottom = 2
        Left = 3
        Right = 4
        Fill = 5
    End Enum
    Public Enum DockVisibility
        Visible = 0
        Hidden = 1
        AutoHide = 2
    End Enum
    Public Class DockPanelEventArgs
        Inherits EventArgs
        Public Sub New(panel As DockPanel)
            Me.Panel = panel
        End Sub
        Public ReadOnly Property Panel As DockPanel
    End Class
    Public Delegate Sub DockPanelEventHandler(sender As Object, e As DockPanelEventArgs)
    Public Class DockPanelCancelEventArgs
        Inherits DockPanelEventArgs
        Public Sub New(panel As DockPanel)
            MyBase.New(panel)
        End Sub
        Public Property Cancel As Boolean
    End Class
    Public Delegate Sub DockPanelCancelEventHandler(sender As Object, e As DockPanelCancelEventArgs)
    Public Class DockingEventArgs
        Inherits DockPanelCancelEventArgs
        Public Sub New(panel As DockPanel, dock As DockingStyle)
            MyBase.New(panel)
            Me.Dock = dock
        End Sub
        Public ReadOnly Property Dock As DockingStyle
    End Class
    Public Delegate Sub DockingEventHandler(sender As Object, e As DockingEventArgs)
End Namespace
