' Stand-in for DevExpress.XtraBars.Docking.DockPanelOptions: what a dock panel allows (kept only).
Namespace DevExpress.XtraBars.Docking
    Public Class DockPanelOptions
        Public Property AllowFloating As Boolean = True
        Public Property ShowCloseButton As Boolean = True
        Public Property ShowAutoHideButton As Boolean = True
        Public Property ShowMaximizeButton As Boolean = True
        Public Property AllowDockFill As Boolean = True
        Public Property AllowDockLeft As Boolean = True
        Public Property AllowDockRight As Boolean = True
        Public Property AllowDockTop As Boolean = True
        Public Property AllowDockBottom As Boolean = True
        Public Property FloatOnDblClick As Boolean = True
    End Class
End Namespace
