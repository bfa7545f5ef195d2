' Stands in for FarPoint.Win.Spread.ColumnHeader (FarPoint Spread): the header cells of a sheet.
Namespace FarPoint.Win.Spread
    Public Class ColumnHeader
        Public ReadOnly Property Cells As Cells

        Public Sub New(sheet As SheetView)
            Cells = New Cells(sheet, True)
        End Sub
    End Class
End Namespace
