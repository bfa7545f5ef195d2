' Stands in for the FarPoint.Win.Spread.CellType enums (FarPoint Spread) that the callers name.
Namespace FarPoint.Win.Spread.CellType
    Public Enum DateTimeFormat
        ShortDate
        UserDefined
    End Enum
End Namespace
