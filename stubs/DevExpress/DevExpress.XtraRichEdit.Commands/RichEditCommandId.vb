' Stand-in for DevExpress.XtraRichEdit.Commands.RichEditCommandId: the command ids of the rich-text controllers; only the type is named.
Namespace DevExpress.XtraRichEdit.Commands
    Public Enum RichEditCommandId
        None = 0
    End Enum
End Namespace
