' Stands in for the ComponentOne C1Preview enumerations the parts' report code sets.
Namespace C1.C1Preview
    Public Enum AlignHorzEnum
        Left
        Center
        Right
        Justify
    End Enum

    Public Enum AlignVertEnum
        Top
        Center
        Bottom
    End Enum

    Public Enum TableSizingModeEnum
        Auto
        Fixed
        Stretch
    End Enum

    Public Enum UnitTypeEnum
        Point
        Pixel
        Inch
        Cm
        Mm
    End Enum

    Public Enum BreakEnum
        None
        Line
        Column
        Page
    End Enum
End Namespace
