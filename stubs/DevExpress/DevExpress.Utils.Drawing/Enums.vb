' Stand-in for the DevExpress.Utils.Drawing enums the designers set.
Namespace DevExpress.Utils.Drawing
    Public Enum ImageLayoutMode
        [Default] = 0
        MiddleLeft = 1
        MiddleCenter = 2
        TopCenter = 3
    End Enum
End Namespace
