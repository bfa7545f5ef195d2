' Stand-in for the DevExpress.XtraBars enums the designers set.
Namespace DevExpress.XtraBars
    Public Enum BarDockStyle
        None = 0
        Left = 1
        Top = 2
        Right = 3
        Bottom = 4
        Standalone = 5
    End Enum
    <Flags>
    Public Enum BarCanDockStyle
        Floating = 1
        Left = 2
        Top = 4
        Right = 8
        Bottom = 16
        Standalone = 32
        All = 63
    End Enum
    Public Enum BarItemLinkAlignment
        [Default] = 0
        Left = 1
        Right = 2
    End Enum
    Public Enum BarItemVisibility
        Always = 0
        Never = 1
        OnlyInCustomizing = 2
        OnlyInRuntime = 3
    End Enum
    Public Enum BarItemPaintStyle
        Standard = 0
        Caption = 1
        CaptionInMenu = 2
        CaptionGlyph = 3
    End Enum
    Public Enum BarButtonStyle
        [Default] = 0
        Check = 1
        DropDown = 2
        CheckDropDown = 3
    End Enum
    Public Enum BarStaticItemSize
        None = 0
        Content = 1
        Spring = 2
    End Enum
    Public Enum BarItemBorderStyle
        None = 0
        [Single] = 1
        Lowered = 2
        Raised = 3
    End Enum
    Public Enum BarLinkUserDefines
        None = 0
        Caption = 1
        PaintStyle = 2
        Width = 4
    End Enum
    Public Enum MenuDrawMode
        [Default] = 0
        FullMenu = 1
        SmallImagesText = 2
        LargeImagesText = 3
        LargeImagesTextDescription = 4
    End Enum
    Public Enum CheckBoxVisibility
        None = 0
        BeforeText = 1
        AfterText = 2
    End Enum
End Namespace
