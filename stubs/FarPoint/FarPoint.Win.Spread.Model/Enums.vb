' Stands in for the FarPoint.Win.Spread.Model enums (FarPoint Spread) that the callers name.
Namespace FarPoint.Win.Spread.Model
    Public Enum IncludeHeaders
        None
        RowHeadersCustomOnly
        ColumnHeadersCustomOnly
        BothCustomOnly
    End Enum

    Public Enum SortIndicator
        None
        Ascending
        Descending
    End Enum

    Public Enum ReferenceStyle
        A1
        R1C1
    End Enum
End Namespace
