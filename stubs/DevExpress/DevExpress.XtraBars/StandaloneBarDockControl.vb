' Stand-in for DevExpress.XtraBars.StandaloneBarDockControl: a free-standing area that hosts bars.
Namespace DevExpress.XtraBars
    Public Class StandaloneBarDockControl
        Inherits BarDockControl
        Public Property AutoSizeInLayoutControl As Boolean
        Public Property IsVertical As Boolean
    End Class
End Namespace
