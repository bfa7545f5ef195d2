' Stands in for the borders of a DevExpress.Spreadsheet cell or range (Range.Borders): the four edges
' of the range as a whole, the outside frame and the full grid.
Namespace DevExpress.Spreadsheet

    Public Class Borders
        Private ReadOnly owner As Range

        Friend Sub New(range As Range)
            owner = range
        End Sub

        ''' <summary>
        ''' The returned Border starts at None and black, whatever the cells hold, and only passes
        ''' later writes on to each cell's matching edge. Reading it back does not give the range's
        ''' actual border, as it would in DevExpress.
        ''' </summary>
        Private Function Edge(pick As Func(Of Cell, Boolean), side As Func(Of Borders, Border)) As Border
            Return New Border(owner.EachCell().Where(pick).Select(Function(c) side(c.Borders)))
        End Function

        Private ReadOnly mLeft As New Border, mRight As New Border, mTop As New Border, mBottom As New Border

        Public ReadOnly Property LeftBorder As Border
            Get
                If owner.IsSingleCell Then Return mLeft
                Return Edge(Function(c) c.ColumnIndex = owner.LeftColumnIndex, Function(b) b.LeftBorder)
            End Get
        End Property

        Public ReadOnly Property RightBorder As Border
            Get
                If owner.IsSingleCell Then Return mRight
                Return Edge(Function(c) c.ColumnIndex = owner.RightColumnIndex, Function(b) b.RightBorder)
            End Get
        End Property

        Public ReadOnly Property TopBorder As Border
            Get
                If owner.IsSingleCell Then Return mTop
                Return Edge(Function(c) c.RowIndex = owner.TopRowIndex, Function(b) b.TopBorder)
            End Get
        End Property

        Public ReadOnly Property BottomBorder As Border
            Get
                If owner.IsSingleCell Then Return mBottom
                Return Edge(Function(c) c.RowIndex = owner.BottomRowIndex, Function(b) b.BottomBorder)
            End Get
        End Property

        Public Sub SetOutsideBorders(color As Color, style As BorderLineStyle)
            For Each b As Border In {LeftBorder, RightBorder, TopBorder, BottomBorder}
                b.LineStyle = style
                b.Color = color
            Next
        End Sub

        Public Sub SetAllBorders(color As Color, style As BorderLineStyle)
            For Each c As Cell In owner.EachCell()
                c.Borders.SetOutsideBorders(color, style)
            Next
        End Sub
    End Class

End Namespace
