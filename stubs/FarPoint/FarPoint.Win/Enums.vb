' Stands in for the FarPoint.Win enums (FarPoint Spread) that the callers name.
Namespace FarPoint.Win
    Public Enum ProgressStyle
        Continuous
        Blocks
    End Enum

    Public Enum RenderStyle
        Normal
        Stretch
    End Enum
End Namespace
