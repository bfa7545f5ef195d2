' Stand-in for the small DevExpress.Utils enums the designers set (alignment, wrapping, booleans, formats).
Namespace DevExpress.Utils
    Public Enum HorzAlignment
        [Default] = 0
        Near = 1
        Center = 2
        Far = 3
    End Enum
    Public Enum VertAlignment
        [Default] = 0
        Top = 1
        Center = 2
        Bottom = 3
    End Enum
    Public Enum WordWrap
        [Default] = 0
        Wrap = 1
        NoWrap = 2
    End Enum
    Public Enum Trimming
        [Default] = 0
        None = 1
        Character = 2
        Word = 3
        EllipsisCharacter = 4
        EllipsisWord = 5
        EllipsisPath = 6
    End Enum
    Public Enum DefaultBoolean
        [True] = 0
        [False] = 1
        [Default] = 2
    End Enum
    Public Enum FormatType
        None = 0
        Numeric = 1
        DateTime = 2
        Custom = 3
    End Enum
    Public Enum GradientMode
        Horizontal = 0
        Vertical = 1
        ForwardDiagonal = 2
        BackwardDiagonal = 3
    End Enum
    Public Enum ToolTipLocation
        [Default] = 0
        BottomLeft = 1
        BottomRight = 2
        TopLeft = 3
        TopRight = 4
    End Enum
    Public Enum ToolTipIconType
        None = 0
        Information = 1
        Warning = 2
        [Error] = 3
        Question = 4
    End Enum
    Public Enum Locations
        [Default] = 0
        Top = 1
        Bottom = 2
        Left = 3
        Right = 4
    End Enum
    Public Enum GroupElementLocation
        [Default]
        BeforeText
        AfterText
    End Enum
    Public Enum TextCollapseStyle
        [Default]
        Cut
        Ellipsis
    End Enum
End Namespace
