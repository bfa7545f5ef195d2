' Stand-in for the bar settings of DevExpress.XtraBars.BarAndDockingController (PropertiesBar): kept only.
Namespace DevExpress.XtraBars
    Public Class BarAndDockingControllerBarProperties
        Public Property AllowLinkLighting As Boolean = True
        Public Property DefaultGlyphSize As Size = New Size(16, 16)
        Public Property DefaultLargeGlyphSize As Size = New Size(32, 32)
    End Class
End Namespace
