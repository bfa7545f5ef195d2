' Stand-in for DevExpress.XtraRichEdit.RichEditControlOptions: the option groups the designers set; plain settings.
Namespace DevExpress.XtraRichEdit
    Public Class RichEditControlOptions
        ''' <summary>
        ''' Only three option groups exist here, each with one setting; DevExpress offers many more.
        ''' </summary>
        Public ReadOnly Property CopyPaste As New CopyPasteOptions()
        Public ReadOnly Property Fields As New FieldOptions()
        Public ReadOnly Property MailMerge As New MailMergeOptions()

        Public Class CopyPasteOptions
            Public Property MaintainDocumentSectionSettings As Boolean = True
        End Class
        Public Class FieldOptions
            Public Property UseCurrentCultureDateTimeFormat As Boolean = True
        End Class
        Public Class MailMergeOptions
            Public Property KeepLastParagraph As Boolean = True
        End Class
    End Class
End Namespace
