' Stand-in for the DevExpress.XtraEditors.Repository enums that the callers name.
Namespace DevExpress.XtraEditors.Repository
    Public Enum ScrollThumbStyle
        Rectangle
        ArrowDownRight
    End Enum
    Public Enum ExportMode
        [Default]
        Value
        DisplayText
    End Enum
End Namespace
