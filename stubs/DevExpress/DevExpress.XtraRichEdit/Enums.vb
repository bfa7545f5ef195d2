' Stand-in for the small DevExpress.XtraRichEdit enums.
Namespace DevExpress.XtraRichEdit
    Public Enum RichEditViewType
        PrintLayout = 0
        Draft = 1
        Simple = 2
    End Enum
End Namespace
