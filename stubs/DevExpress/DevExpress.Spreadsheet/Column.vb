' Stands in for DevExpress.Spreadsheet.Column (Worksheet.Columns(i)): AutoFit sets the width from the longest text in the column.
Namespace DevExpress.Spreadsheet

    Public Class Column
        Private ReadOnly sheet As Worksheet
        Private ReadOnly index As Integer

        Friend Sub New(owner As Worksheet, columnIndex As Integer)
            sheet = owner
            index = columnIndex
        End Sub

        Public Sub AutoFit()
            Dim chars As Integer = 0
            For Each c As Cell In sheet.UsedCells
                If c.ColumnIndex = index AndAlso c.Value IsNot Nothing Then chars = Math.Max(chars, c.Text.Length)
            Next
            ' 7 pixels a character plus 5 of padding at 96 dpi, in document units (1/300 inch).
            sheet.ColumnWidths(index) = (chars * 7 + 5) * 300 / 96
        End Sub
    End Class

End Namespace
