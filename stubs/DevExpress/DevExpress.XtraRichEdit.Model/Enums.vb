' Stand-in for the small DevExpress.XtraRichEdit.Model enums.
Namespace DevExpress.XtraRichEdit.Model
    Public Enum BorderLineStyle
        None = 0
        [Single] = 1
    End Enum
End Namespace
