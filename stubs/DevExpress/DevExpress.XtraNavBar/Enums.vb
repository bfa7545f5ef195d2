' Stand-in for the DevExpress.XtraNavBar enums that the callers name.
Namespace DevExpress.XtraNavBar
    Public Enum NavBarViewKind
        [Default]
        ExplorerBar
        SideBar
        NavigationPane
    End Enum
End Namespace
