' Stands in for C1.C1Preview.LineDef: a border or grid line (width and colour).
Namespace C1.C1Preview
    Public Class LineDef
        Public Property Width As Unit
        Public Property Color As Color = Color.Black

        Public Shared ReadOnly Property [Default] As LineDef
            Get
                Return New LineDef("1pt", Color.Black)
            End Get
        End Property

        Public Sub New()
        End Sub

        Public Sub New(ByVal width As Unit, ByVal color As Color)
            Me.Width = width
            Me.Color = color
        End Sub
    End Class
End Namespace
