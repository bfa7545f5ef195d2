' Stands in for DevExpress.XtraSpreadsheet.WorksheetDisplayArea (SpreadsheetControl.WorksheetDisplayArea):
' the number of columns and rows the control shows for a worksheet, by sheet name.
Namespace DevExpress.XtraSpreadsheet

    Public Class WorksheetDisplayArea
        Private ReadOnly sizes As New Dictionary(Of String, Size)

        Public Sub SetSize(sheetName As String, columnCount As Integer, rowCount As Integer)
            sizes(sheetName) = New Size(columnCount, rowCount)
        End Sub

        Friend Function SizeOf(sheetName As String) As Size
            Dim s As Size
            Return If(sizes.TryGetValue(sheetName, s), s, Size.Empty)
        End Function
    End Class

End Namespace
