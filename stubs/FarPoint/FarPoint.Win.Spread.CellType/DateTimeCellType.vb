' Stands in for FarPoint.Win.Spread.CellType.DateTimeCellType (FarPoint Spread): a date cell (edited as text here).
Namespace FarPoint.Win.Spread.CellType
    Public Class DateTimeCellType
        Public Property DateSeparator As String
        Public Property DropDownButton As Boolean
        Public Property DateTimeFormat As DateTimeFormat
        Public Property MinimumDate As Date
        Public Property MaximumDate As Date
    End Class
End Namespace
