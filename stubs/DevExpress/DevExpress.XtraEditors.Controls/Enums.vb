' Stand-in for the DevExpress.XtraEditors.Controls enums the designers set.
Namespace DevExpress.XtraEditors.Controls
    Public Enum BorderStyles
        NoBorder = 0
        Simple = 1
        Flat = 2
        HotFlat = 3
        UltraFlat = 4
        Style3D = 5
        Office2003 = 6
        [Default] = 7
    End Enum
    Public Enum TextEditStyles
        Standard = 0
        DisableTextEditor = 1
        HideTextEditor = 2
    End Enum
    Public Enum ButtonPredefines
        Glyph = 0
        Close = 1
        Right = 2
        Left = 3
        Up = 4
        Down = 5
        Ok = 6
        Plus = 7
        Minus = 8
        Ellipsis = 9
        Redo = 10
        Undo = 11
        Combo = 12
        SpinUp = 13
        SpinDown = 14
        SpinRight = 15
        SpinLeft = 16
        Delete = 17
        DropDown = 18
        Search = 19
        Clear = 20
    End Enum
    Public Enum CheckStyles
        Standard = 0
        Radio = 1
        UserDefined = 2
    End Enum
    Public Enum PictureSizeMode
        Clip = 0
        Stretch = 1
        Zoom = 2
        StretchHorizontal = 3
        StretchVertical = 4
        Squeeze = 5
    End Enum
    Public Enum PictureStoreMode
        [Default] = 0
        [Object] = 1
        ByteArray = 2
        Image = 3
    End Enum
    Public Enum ShowDropDown
        SingleClick
        DoubleClick
        Never
    End Enum
    Public Enum EditValueChangedFiringMode
        [Default]
        Buffered
    End Enum
    Public Enum ColorText
        None = 0
        Native = 1
        [Integer] = 2
        [Default] = 3
    End Enum
    Public Enum PopupBorderStyles
        [Default]
        Simple
        Flat
        Style3D
        NoBorder
    End Enum
End Namespace
