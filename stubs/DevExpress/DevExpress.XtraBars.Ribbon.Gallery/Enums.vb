' Stand-in for the DevExpress.XtraBars.Ribbon.Gallery enums.
Namespace DevExpress.XtraBars.Ribbon.Gallery
    Public Enum ShowScrollBar
        Hide = 0
        Show = 1
        Auto = 2
    End Enum
End Namespace
