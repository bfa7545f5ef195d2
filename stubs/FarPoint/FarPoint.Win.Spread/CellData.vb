' Part of the FarPoint Spread stand-in (no FarPoint class): what one cell holds in memory.
Namespace FarPoint.Win.Spread
    Friend Class CellData
        Public Text As String = ""
        Public Value As Object
        Public Locked As Boolean
        Public BackColor As Color = Color.Empty
        Public ForeColor As Color = Color.Empty
        Public CellType As Object
        Public ColumnSpan As Integer = 1
        Public Padding As New FarPoint.Win.Inset
        Public Font As Font
        Public Border As FarPoint.Win.LineBorder
        Public HorizontalAlignment As CellHorizontalAlignment

        Public Function Copy() As CellData
            Dim c As CellData = CType(MemberwiseClone(), CellData)
            Return c
        End Function
    End Class
End Namespace
