' Stands in for DevExpress.Spreadsheet.Range: a block of cells of one worksheet (left and right column,
' top and bottom row, counted from 0), with fill, borders, column widths and row heights. Widths and
' heights are in document units (1/300 inch).
Namespace DevExpress.Spreadsheet

    Public Class Range
        Friend ReadOnly Sheet As Worksheet
        Friend ReadOnly LeftColumnIndex As Integer, TopRowIndex As Integer, RightColumnIndex As Integer, BottomRowIndex As Integer
        Private mBorders As Borders

        Friend Sub New(sheet As Worksheet, leftColumn As Integer, topRow As Integer, rightColumn As Integer, bottomRow As Integer)
            Me.Sheet = sheet
            LeftColumnIndex = Math.Min(leftColumn, rightColumn)
            RightColumnIndex = Math.Max(leftColumn, rightColumn)
            TopRowIndex = Math.Min(topRow, bottomRow)
            BottomRowIndex = Math.Max(topRow, bottomRow)
        End Sub

        ' The R1C1 reference of the block, e.g. R2C3 or R2C3:R5C6.
        Public Function GetReferenceR1C1(elements As ReferenceElement, relativeTo As Cell) As String
            ' Both arguments are ignored, so the result is always absolute and never names the
            ' sheet. DevExpress gives relative R[n]C[n] parts unless RowAbsolute or ColumnAbsolute
            ' is set, and adds the sheet name with IncludeSheetName.
            Dim s As String = "R" & (TopRowIndex + 1) & "C" & (LeftColumnIndex + 1)
            If TopRowIndex <> BottomRowIndex OrElse LeftColumnIndex <> RightColumnIndex Then s &= ":R" & (BottomRowIndex + 1) & "C" & (RightColumnIndex + 1)
            Return s
        End Function

        Friend ReadOnly Property IsSingleCell As Boolean
            Get
                Return TypeOf Me Is Cell
            End Get
        End Property

        Friend Iterator Function EachCell() As IEnumerable(Of Cell)
            For r As Integer = TopRowIndex To BottomRowIndex
                For c As Integer = LeftColumnIndex To RightColumnIndex
                    Yield Sheet(r, c)
                Next
            Next
        End Function

        Public Property FillColor As Color
            Get
                Return Sheet(TopRowIndex, LeftColumnIndex).Fill
            End Get
            Set(value As Color)
                For Each c As Cell In EachCell()
                    c.Fill = value
                Next
            End Set
        End Property

        Public ReadOnly Property Borders As Borders
            Get
                If mBorders Is Nothing Then mBorders = New Borders(Me)
                Return mBorders
            End Get
        End Property

        Public Property ColumnWidth As Double
            Get
                Return Sheet.ColumnWidthOf(LeftColumnIndex)
            End Get
            Set(value As Double)
                For c As Integer = LeftColumnIndex To RightColumnIndex
                    Sheet.ColumnWidths(c) = value
                Next
            End Set
        End Property

        Public Property RowHeight As Double
            Get
                Return Sheet.RowHeightOf(TopRowIndex)
            End Get
            Set(value As Double)
                For r As Integer = TopRowIndex To BottomRowIndex
                    Sheet.RowHeights(r) = value
                Next
            End Set
        End Property

        ''' <summary>Sets each row of the range to the height its cells' text needs in their column widths.</summary>
        Public Sub AutoFitRows()
            For r As Integer = TopRowIndex To BottomRowIndex
                Dim need As Double = 0
                For Each c As Cell In Sheet.CellsInRow(r)
                    need = Math.Max(need, c.TextHeight())
                Next
                If need > 0 Then Sheet.RowHeights(r) = need
            Next
        End Sub
    End Class

End Namespace
