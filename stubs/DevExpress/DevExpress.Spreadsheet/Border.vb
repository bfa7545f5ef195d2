' Stands in for one edge border of a DevExpress.Spreadsheet cell or range. On a range it passes what
' is set on to the same edge of the cells along that side.
Namespace DevExpress.Spreadsheet

    Public Class Border
        Private ReadOnly targets As New List(Of Border)
        Private mLineStyle As BorderLineStyle = BorderLineStyle.None
        Private mColor As Color = Color.Black

        Public Sub New()
        End Sub

        Friend Sub New(cellBorders As IEnumerable(Of Border))
            targets.AddRange(cellBorders)
        End Sub

        Public Property LineStyle As BorderLineStyle
            Get
                Return mLineStyle
            End Get
            Set(value As BorderLineStyle)
                mLineStyle = value
                For Each b As Border In targets
                    b.LineStyle = value
                Next
            End Set
        End Property

        Public Property Color As Color
            Get
                Return mColor
            End Get
            Set(value As Color)
                mColor = value
                For Each b As Border In targets
                    b.Color = value
                Next
            End Set
        End Property
    End Class

End Namespace
