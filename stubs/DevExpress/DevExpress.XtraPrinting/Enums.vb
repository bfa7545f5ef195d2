' Stand-in for the enums of DevExpress.XtraPrinting that the callers name.
Namespace DevExpress.XtraPrinting
    Public Enum ExportTarget
        Xls
        Xlsx
        Html
        Mht
        Pdf
        Text
        Rtf
        Csv
        Image
    End Enum
End Namespace
