' Stands in for DevExpress.Spreadsheet.Worksheet: cells kept in memory by row and column (from 0),
' merged ranges, column widths and row heights (document units, 1/300 inch), view and print options.
Namespace DevExpress.Spreadsheet

    Public Class Worksheet
        Friend Const DefaultColumnWidth As Double = 200
        Friend Const DefaultRowHeight As Double = 62.5

        Private ReadOnly store As New Dictionary(Of Long, Cell)
        Friend ReadOnly ColumnWidths As New Dictionary(Of Integer, Double)
        Friend ReadOnly RowHeights As New Dictionary(Of Integer, Double)
        Friend ReadOnly MergedRanges As New List(Of Range)

        Public Sub New(sheetName As String)
            Name = sheetName
        End Sub

        Public Property Name As String
        Public Property Index As Integer
        Friend ReadOnly SelectedRanges As New List(Of Range)

        ' The blocks selected in the control showing this sheet.
        Public Function GetSelectedRanges() As IList(Of Range)
            Return SelectedRanges
        End Function

        Public ReadOnly Property Columns(index As Integer) As Column
            Get
                Return New Column(Me, index)
            End Get
        End Property
        Public ReadOnly Property ActiveView As New WorksheetView
        Public ReadOnly Property PrintOptions As New WorksheetPrintOptions
        Public ReadOnly Property HeaderFooterOptions As New WorksheetHeaderFooterOptions

        Default Public ReadOnly Property Item(row As Integer, column As Integer) As Cell
            Get
                Dim key As Long = CLng(row) * 65536 + column
                Dim c As Cell = Nothing
                If Not store.TryGetValue(key, c) Then
                    c = New Cell(Me, row, column)
                    store(key) = c
                End If
                Return c
            End Get
        End Property

        ''' <summary>The cell at row and column if the sheet holds one, else Nothing (creates none).</summary>
        Friend Function CellOrNothing(row As Integer, column As Integer) As Cell
            Dim c As Cell = Nothing
            store.TryGetValue(CLng(row) * 65536 + column, c)
            Return c
        End Function

        Public ReadOnly Property Cells(row As Integer, column As Integer) As Cell
            Get
                Return Item(row, column)
            End Get
        End Property

        ''' <summary>
        ''' Offers only FromLTRB, not the A1-style reference indexer that DevExpress's
        ''' Worksheet.Range also has.
        ''' </summary>
        Public ReadOnly Property Range As RangeProvider
            Get
                Return New RangeProvider(Me)
            End Get
        End Property

        Public Sub MergeCells(block As Range)
            MergedRanges.RemoveAll(Function(m) m.LeftColumnIndex <= block.RightColumnIndex AndAlso block.LeftColumnIndex <= m.RightColumnIndex AndAlso
                                               m.TopRowIndex <= block.BottomRowIndex AndAlso block.TopRowIndex <= m.BottomRowIndex)
            MergedRanges.Add(block)
        End Sub

        Friend ReadOnly Property UsedCells As IEnumerable(Of Cell)
            Get
                Return store.Values
            End Get
        End Property

        Friend Function CellsInRow(row As Integer) As IEnumerable(Of Cell)
            Return store.Values.Where(Function(c) c.RowIndex = row)
        End Function

        Friend Function ColumnWidthOf(column As Integer) As Double
            Dim w As Double
            Return If(ColumnWidths.TryGetValue(column, w), w, DefaultColumnWidth)
        End Function

        Friend Function RowHeightOf(row As Integer) As Double
            Dim h As Double
            Return If(RowHeights.TryGetValue(row, h), h, DefaultRowHeight)
        End Function

        ''' <summary>Rows and columns that hold a cell, a merge or a set size (at least one of each).</summary>
        Friend Function UsedSize() As Size
            Dim rows As Integer = 1, cols As Integer = 1
            For Each c As Cell In store.Values
                rows = Math.Max(rows, c.RowIndex + 1)
                cols = Math.Max(cols, c.ColumnIndex + 1)
            Next
            For Each m As Range In MergedRanges
                rows = Math.Max(rows, m.BottomRowIndex + 1)
                cols = Math.Max(cols, m.RightColumnIndex + 1)
            Next
            Return New Size(cols, rows)
        End Function

        Friend Function MergeAt(row As Integer, column As Integer) As Range
            Return MergedRanges.FirstOrDefault(Function(m) row >= m.TopRowIndex AndAlso row <= m.BottomRowIndex AndAlso column >= m.LeftColumnIndex AndAlso column <= m.RightColumnIndex)
        End Function
    End Class

End Namespace
