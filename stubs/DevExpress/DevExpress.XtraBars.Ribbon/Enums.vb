' Stand-in for the DevExpress.XtraBars.Ribbon enums the designers set.
Namespace DevExpress.XtraBars.Ribbon
    Public Enum RibbonControlStyle
        [Default] = 0
        Office2007 = 1
        Office2010 = 2
        Office2013 = 3
        MacOffice = 4
        TabletOffice = 5
        OfficeUniversal = 6
        Office2019 = 7
    End Enum
    Public Enum RibbonControlColorScheme
        [Default] = 0
        Yellow = 1
        Blue = 2
        Green = 3
        Orange = 4
        Purple = 5
    End Enum
    Public Enum RibbonPageGroupItemsLayout
        [Default] = 0
        OneRow = 1
        TwoRows = 2
        ThreeRows = 3
    End Enum
    Public Enum RibbonQuickAccessToolbarLocation
        [Default] = 0
        Above = 1
        Below = 2
        Hidden = 3
    End Enum
    Public Enum ShowPageHeadersMode
        [Default] = 0
        Show = 1
        Hide = 2
        ShowOnMultiplePages = 3
    End Enum
    Public Enum ReduceOperationType
        LargeButtons = 0
        SmallButtonsWithText = 1
        ButtonGroups = 2
        Gallery = 3
        CollapseGroup = 4
    End Enum
    Public Enum ReduceOperationBehavior
        [Single] = 0
        UntilAvailable = 1
    End Enum
    <Flags()>
    Public Enum RibbonItemStyles
        [Default] = 0
        Large = 1
        SmallWithText = 2
        SmallWithoutText = 4
        All = 7
    End Enum
End Namespace
