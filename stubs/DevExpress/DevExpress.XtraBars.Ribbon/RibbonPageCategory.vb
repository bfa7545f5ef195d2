' Stand-in for DevExpress.XtraBars.Ribbon.RibbonPageCategory: a coloured set of ribbon pages.
Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonPageCategory
        Inherits System.ComponentModel.Component
        Public Sub New()
        End Sub
        Public Sub New(text As String, color As System.Drawing.Color)
            Me.Text = text
            Me.Color = color
        End Sub
        Public Sub New(text As String, color As System.Drawing.Color, visible As Boolean)
            Me.New(text, color)
            Me.Visible = visible
        End Sub
        Public Property Text As String = ""
        Public Property Name As String = ""
        Public Property Color As System.Drawing.Color
        Public Property Visible As Boolean = True
        Public ReadOnly Property Pages As New RibbonPageCollection(Nothing)
    End Class
End Namespace
