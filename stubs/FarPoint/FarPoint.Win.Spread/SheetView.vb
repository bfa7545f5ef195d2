' Stands in for FarPoint.Win.Spread.SheetView (FarPoint Spread): one sheet, its cells, rows and columns kept in memory.
Namespace FarPoint.Win.Spread
    Public Class SheetView
        Implements System.ComponentModel.ISupportInitialize
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Private mRows As New List(Of Dictionary(Of Integer, CellData))
        Private mRowHeights As New List(Of Integer)
        Private mRowVisible As New List(Of Boolean)
        Private mHeaderCells As New Dictionary(Of Long, CellData)
        Private mColWidths As New Dictionary(Of Integer, Integer)
        Private mColVisible As New Dictionary(Of Integer, Boolean)
        Private mColumnCount As Integer

        Friend Property Owner As FpSpread
        Public ReadOnly Property Cells As Cells
        Public ReadOnly Property ColumnHeader As ColumnHeader
        Public Property PrintInfo As PrintInfo
        Public Property Protect As Boolean
        Public Property ColumnHeaderRowCount As Integer
        Public Property FrozenColumnCount As Integer
        Public Property FrozenRowCount As Integer
        Public Property RowHeaderVisible As Boolean
        Public Property ColumnHeaderVisible As Boolean
        Public Property SheetName As String = "Sheet1"
        Public Property ReferenceStyle As Model.ReferenceStyle
        Public Property AllowNoteEdit As Boolean
        Public Property HorizontalGridLine As GridLine
        Public Property VerticalGridLine As GridLine
        Public Property ActiveRowIndex As Integer
        Public Property ActiveColumnIndex As Integer

        Public Sub New()
            Cells = New Cells(Me, False)
            ColumnHeader = New ColumnHeader(Me)
            Reset()
        End Sub

        Public Sub Reset()
            mRows.Clear() : mRowHeights.Clear() : mRowVisible.Clear()
            mHeaderCells.Clear() : mColWidths.Clear() : mColVisible.Clear()
            PrintInfo = New PrintInfo
            Protect = False
            ColumnHeaderRowCount = 1
            FrozenColumnCount = 0 : FrozenRowCount = 0
            RowHeaderVisible = True : ColumnHeaderVisible = True
            HorizontalGridLine = New GridLine(GridLineType.Flat)
            VerticalGridLine = New GridLine(GridLineType.Flat)
            ActiveRowIndex = 0 : ActiveColumnIndex = 0
            mColumnCount = 26
            RowCount = 500
            Changed()
        End Sub

        Friend Sub Changed()
            If Owner IsNot Nothing Then Owner.Invalidate()
        End Sub

        Public Property RowCount As Integer
            Get
                Return mRows.Count
            End Get
            Set(value As Integer)
                While mRows.Count < value
                    mRows.Add(New Dictionary(Of Integer, CellData))
                    mRowHeights.Add(20) : mRowVisible.Add(True)
                End While
                If mRows.Count > value Then
                    Dim n As Integer = mRows.Count - value
                    mRows.RemoveRange(value, n) : mRowHeights.RemoveRange(value, n) : mRowVisible.RemoveRange(value, n)
                End If
                Changed()
            End Set
        End Property

        Public Property ColumnCount As Integer
            Get
                Return mColumnCount
            End Get
            Set(value As Integer)
                mColumnCount = value
                Changed()
            End Set
        End Property

        Friend Function GetData(header As Boolean, row As Integer, col As Integer, create As Boolean) As CellData
            Dim d As CellData = Nothing
            If row < 0 OrElse col < 0 Then Return Nothing
            If header Then
                Dim key As Long = CLng(row) * 1000000L + col
                If Not mHeaderCells.TryGetValue(key, d) AndAlso create Then
                    d = New CellData : mHeaderCells(key) = d
                End If
                Return d
            End If
            If row >= mRows.Count Then Return Nothing
            If Not mRows(row).TryGetValue(col, d) AndAlso create Then
                d = New CellData : mRows(row)(col) = d
            End If
            Return d
        End Function

        Public Property DefaultStyle As New StyleInfo
        Public ReadOnly Property AlternatingRows As New AlternatingRows
        Public ReadOnly Property Models As New SheetModels
        Public Property ColumnHeaderAutoText As HeaderAutoText = HeaderAutoText.Letters
        Public Property ZoomFactor As Single = 1.0!
        Friend ReadOnly Selections As New List(Of Model.CellRange)

        Public ReadOnly Property IsBlockSelected As Boolean
            Get
                Return Selections.Count > 0
            End Get
        End Property

        Public Function GetSelections() As Model.CellRange()
            Return Selections.ToArray()
        End Function

        Public Sub AddSelection(row As Integer, column As Integer, rowCount As Integer, columnCount As Integer)
            Selections.Add(New Model.CellRange(row, column, rowCount, columnCount))
        End Sub

        Public Sub ClearSelection()
            Selections.Clear()
        End Sub

        ' The look of one cell: its own settings over the sheet's default style.
        Public Function GetStyleInfo(row As Integer, column As Integer) As StyleInfo
            Dim d As CellData = GetData(False, row, column, False)
            Dim s As New StyleInfo With {.BackColor = DefaultStyle.BackColor, .ForeColor = DefaultStyle.ForeColor,
                .Font = If(DefaultStyle.Font, Control.DefaultFont), .HorizontalAlignment = DefaultStyle.HorizontalAlignment, .VerticalAlignment = DefaultStyle.VerticalAlignment}
            If d IsNot Nothing Then
                If d.Font IsNot Nothing Then s.Font = d.Font
                If Not d.BackColor.IsEmpty Then s.BackColor = d.BackColor
                If Not d.ForeColor.IsEmpty Then s.ForeColor = d.ForeColor
                s.HorizontalAlignment = d.HorizontalAlignment
            End If
            Return s
        End Function

        ' The size the cell's text needs in its font.
        Public Function GetPreferredCellSize(row As Integer, column As Integer) As Size
            Dim sz As Size = TextRenderer.MeasureText(GetText(row, column), GetStyleInfo(row, column).Font)
            Return New Size(sz.Width + 6, sz.Height + 4)
        End Function

        Public Sub SetOutlineBorder(range As Model.CellRange, border As FarPoint.Win.LineBorder)
            Dim r2 As Integer = range.Row + range.RowCount - 1, c2 As Integer = range.Column + range.ColumnCount - 1
            Cells(range.Row, range.Column, range.Row, c2).Border = New FarPoint.Win.LineBorder(border.Color, border.Thickness, False, True, False, False)
            Cells(r2, range.Column, r2, c2).Border = New FarPoint.Win.LineBorder(border.Color, border.Thickness, False, False, False, True)
            Cells(range.Row, range.Column, r2, range.Column).Border = New FarPoint.Win.LineBorder(border.Color, border.Thickness, True, False, False, False)
            Cells(range.Row, c2, r2, c2).Border = New FarPoint.Win.LineBorder(border.Color, border.Thickness, False, False, True, False)
        End Sub

        ''' <summary>
        ''' AddColumns and RemoveColumns shift only cell data through ShiftColumns. Column widths,
        ''' column visibility and column header cells stay under their old column index, whereas
        ''' Spread moves a column's settings along with the column.
        ''' </summary>
        Public Sub AddColumns(column As Integer, count As Integer)
            ShiftColumns(column, count)
        End Sub

        Public Sub RemoveColumns(column As Integer, count As Integer)
            ShiftColumns(column, -count)
        End Sub

        ' Moves the cells right of column by delta columns (dropping the removed ones).
        Private Sub ShiftColumns(column As Integer, delta As Integer)
            For Each row As Dictionary(Of Integer, CellData) In mRows
                Dim moved As New Dictionary(Of Integer, CellData)
                For Each kv In row
                    If kv.Key < column Then
                        moved(kv.Key) = kv.Value
                    ElseIf delta > 0 OrElse kv.Key >= column - delta Then
                        moved(kv.Key + delta) = kv.Value
                    End If
                Next
                row.Clear()
                For Each kv In moved
                    row(kv.Key) = kv.Value
                Next
            Next
            mColumnCount = Math.Max(0, mColumnCount + delta)
            Changed()
        End Sub

        Public Sub SetMultipleRowHeights(row As Integer, count As Integer, height As Single)
            For r As Integer = row To row + count - 1
                SetRowHeight(r, CInt(height))
            Next
        End Sub

        Public Sub SetMultipleColumnWidths(column As Integer, count As Integer, width As Single)
            For c As Integer = column To column + count - 1
                SetColumnWidth(c, CInt(width))
            Next
        End Sub

        ' Reads one sheet of an Excel workbook through ClosedXML.
        Public Function OpenExcel(fileName As String, sheetIndex As Integer) As Boolean
            ' Each used cell comes in only as its formatted display text, so formulas, number
            ' values and styles are not kept, whereas Spread's OpenExcel imports formulas and
            ' formatting.
            Using wb As New ClosedXML.Excel.XLWorkbook(fileName)
                Dim ws = wb.Worksheet(sheetIndex + 1)
                Reset()
                Dim used = ws.RangeUsed()
                If used IsNot Nothing Then
                    RowCount = used.LastRow().RowNumber()
                    ColumnCount = used.LastColumn().ColumnNumber()
                End If
                For Each c In ws.CellsUsed()
                    SetText(c.Address.RowNumber - 1, c.Address.ColumnNumber - 1, c.GetFormattedString())
                Next
            End Using
            Return True
        End Function

        ' The old spread file format is not read by the stand-in.
        Public Function OpenSpreadFile(fileName As String) As Boolean
            Throw New NotSupportedException("Spread files (.ss) cannot be opened.")
        End Function

        Public ReadOnly Property Columns(column As Integer) As Column
            Get
                Return New Column(Me, column)
            End Get
        End Property

        ''' <summary>
        ''' The range form returns a Column built with no sheet or index, so nothing set on it
        ''' reaches any column of this sheet, unlike Spread, where it applies to every column from
        ''' column to column2.
        ''' </summary>
        Public ReadOnly Property Columns(column As Integer, column2 As Integer) As Column
            Get
                Return New Column
            End Get
        End Property

        Public Sub SetText(row As Integer, column As Integer, value As String)
            Cells(row, column).Text = value
        End Sub

        Public Function GetText(row As Integer, column As Integer) As String
            Return Cells(row, column).Text
        End Function

        Public Sub SetColumnVisible(column As Integer, visible As Boolean)
            mColVisible(column) = visible : Changed()
        End Sub

        Public Function GetColumnVisible(column As Integer) As Boolean
            Dim v As Boolean = True
            If mColVisible.TryGetValue(column, v) Then Return v
            Return True
        End Function

        Public Sub SetColumnWidth(column As Integer, width As Integer)
            mColWidths(column) = width : Changed()
        End Sub

        Public Function GetColumnWidth(column As Integer) As Integer
            Dim w As Integer = 60
            If mColWidths.TryGetValue(column, w) Then Return w
            Return 60
        End Function

        Public Sub SetRowVisible(row As Integer, visible As Boolean)
            If row >= 0 AndAlso row < mRows.Count Then mRowVisible(row) = visible : Changed()
        End Sub

        Public Function GetRowVisible(row As Integer) As Boolean
            Return row >= 0 AndAlso row < mRows.Count AndAlso mRowVisible(row)
        End Function

        Public Sub SetRowHeight(row As Integer, height As Integer)
            If row >= 0 AndAlso row < mRows.Count Then mRowHeights(row) = height : Changed()
        End Sub

        Public Function GetRowHeight(row As Integer) As Integer
            If row >= 0 AndAlso row < mRows.Count Then Return mRowHeights(row)
            Return 0
        End Function

        ''' <summary>
        ''' The rowCount argument is ignored and only a column span is stored, so no cell spans
        ''' rows, unlike Spread's AddSpanCell.
        ''' </summary>
        Public Sub AddSpanCell(row As Integer, column As Integer, rowCount As Integer, columnCount As Integer)
            Cells(row, column).ColumnSpan = columnCount
        End Sub

        ''' <summary>
        ''' As in AddSpanCell, rowCount is ignored here, unlike Spread, which also spans header
        ''' rows.
        ''' </summary>
        Public Sub AddColumnHeaderSpanCell(row As Integer, column As Integer, rowCount As Integer, columnCount As Integer)
            ColumnHeader.Cells(row, column).ColumnSpan = columnCount
        End Sub

        Public Sub ClearColumnHeaderSpanCells()
            For Each d As CellData In mHeaderCells.Values
                d.ColumnSpan = 1
            Next
            Changed()
        End Sub

        ''' <summary>Clears rowCount x columnCount cells from (row, column): only their data, or everything the cell holds.</summary>
        Public Sub ClearRange(row As Integer, column As Integer, rowCount As Integer, columnCount As Integer, dataOnly As Boolean)
            For r As Integer = row To Math.Min(row + rowCount, mRows.Count) - 1
                For c As Integer = column To column + columnCount - 1
                    If dataOnly Then
                        Dim d As CellData = GetData(False, r, c, False)
                        If d IsNot Nothing Then d.Text = "" : d.Value = Nothing
                    Else
                        mRows(r).Remove(c)
                    End If
                Next
            Next
            Changed()
        End Sub

        Public Sub AddRows(row As Integer, count As Integer)
            For i As Integer = 1 To count
                mRows.Insert(row, New Dictionary(Of Integer, CellData))
                mRowHeights.Insert(row, 20) : mRowVisible.Insert(row, True)
            Next
            Changed()
        End Sub

        Public Sub RemoveRows(row As Integer, count As Integer)
            count = Math.Min(count, mRows.Count - row)
            If count <= 0 Then Exit Sub
            mRows.RemoveRange(row, count) : mRowHeights.RemoveRange(row, count) : mRowVisible.RemoveRange(row, count)
            Changed()
        End Sub

        Public Sub SetActiveCell(row As Integer, column As Integer)
            ActiveRowIndex = row : ActiveColumnIndex = column
            Changed()
        End Sub

        ''' <summary>Writes the visible rows and columns as an HTML table.</summary>
        Public Sub SaveHtml(fileName As String)
            ' Only cell text and back colour reach the HTML, and fonts, alignment, borders and
            ' spans are left out, whereas Spread's SaveHtml also writes cell formatting.
            Dim sb As New System.Text.StringBuilder
            sb.AppendLine("<html><head><meta charset=""utf-8""><title>" & Net.WebUtility.HtmlEncode(SheetName) & "</title></head><body><table border=""1"" cellspacing=""0"">")
            For Each r As Integer In VisibleRows()
                sb.Append("<tr>")
                For Each c As Integer In VisibleColumns()
                    Dim d As CellData = GetData(False, r, c, False)
                    Dim bg As String = ""
                    If d IsNot Nothing AndAlso Not d.BackColor.IsEmpty Then bg = " bgcolor=""" & ColorTranslator.ToHtml(d.BackColor) & """"
                    sb.Append("<td" & bg & ">" & Net.WebUtility.HtmlEncode(If(d Is Nothing, "", d.Text)) & "</td>")
                Next
                sb.AppendLine("</tr>")
            Next
            sb.AppendLine("</table></body></html>")
            IO.File.WriteAllText(fileName, sb.ToString)
        End Sub

        Friend Iterator Function VisibleRows() As IEnumerable(Of Integer)
            For r As Integer = 0 To mRows.Count - 1
                If mRowVisible(r) Then Yield r
            Next
        End Function

        Friend Iterator Function VisibleColumns() As IEnumerable(Of Integer)
            For c As Integer = 0 To mColumnCount - 1
                If GetColumnVisible(c) Then Yield c
            Next
        End Function
    End Class
End Namespace
