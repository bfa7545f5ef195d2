' Stands in for the FarPoint.Win.Spread enums (FarPoint Spread) that the callers name.
Namespace FarPoint.Win.Spread
    Public Enum PrintOrientation
        Auto
        Portrait
        Landscape
    End Enum

    Public Enum Centering
        None
        Horizontal
        Vertical
        Both
    End Enum

    Public Enum PrintHeader
        Show
        Hide
        Inherit
    End Enum

    Public Enum PrintNotes
        None
        AsDisplayed
    End Enum

    ''' <summary>
    ''' Unlike the library, no Raised or Lowered grid line types here.
    ''' </summary>
    Public Enum GridLineType
        None
        Flat
    End Enum

    Public Enum CellVerticalAlignment
        General
        Top
        Center
        Bottom
    End Enum

    Public Enum HeaderAutoText
        Blank
        Numbers
        Letters
    End Enum

    Public Enum CellHorizontalAlignment
        General
        Left
        Center
        Right
    End Enum
End Namespace
