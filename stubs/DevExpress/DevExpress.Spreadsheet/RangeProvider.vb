' Stands in for the range finder of a DevExpress.Spreadsheet worksheet (Worksheet.Range).
Namespace DevExpress.Spreadsheet

    Public Class RangeProvider
        Private ReadOnly sheet As Worksheet

        Friend Sub New(owner As Worksheet)
            sheet = owner
        End Sub

        ''' <summary>Left column, top row, right column, bottom row, counted from 0.</summary>
        Public Function FromLTRB(leftColumn As Integer, topRow As Integer, rightColumn As Integer, bottomRow As Integer) As Range
            Return New Range(sheet, leftColumn, topRow, rightColumn, bottomRow)
        End Function
    End Class

End Namespace
