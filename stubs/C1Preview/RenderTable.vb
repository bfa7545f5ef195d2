' Stands in for C1.C1Preview.RenderTable: a grid of cells. As text, each row is one line (or more
' where a cell holds several lines) with its cells in column order, separated by " | ".
Namespace C1.C1Preview
    Public Class RenderTable
        Inherits RenderObject

        Public ReadOnly Property Cells As New TableCellCollection
        Public ReadOnly Property Rows As TableRowCollection
        Public ReadOnly Property RowGroups As New TableVectorGroupCollection
        Public Property RowSizingMode As TableSizingModeEnum
        Public Property ColumnSizingMode As TableSizingModeEnum

        Public Sub New()
            Rows = New TableRowCollection(Cells)
        End Sub

        Friend Overrides Sub AddLines(ByVal lines As List(Of String))
            For row As Integer = 0 To Rows.Count - 1
                Dim r As Integer = row
                Dim rowCells = Cells.Cells.Where(Function(kv) kv.Key.Y = r).OrderBy(Function(kv) kv.Key.X) _
                    .Select(Function(kv) Split(Replace(Trim(If(kv.Value.Text, "")), vbCrLf, vbLf), vbLf)) _
                    .Where(Function(t) Trim(Join(t, "")) <> "").ToList()
                Dim height As Integer = If(rowCells.Count = 0, 1, rowCells.Max(Function(t) t.Length))
                For k As Integer = 0 To height - 1
                    Dim kk As Integer = k
                    lines.Add(Join(rowCells.Select(Function(t) If(kk < t.Length, Trim(t(kk)), "")).ToArray(), " | "))
                Next
            Next
            MyBase.AddLines(lines)
        End Sub
    End Class
End Namespace
