' Stand-in for DevExpress.Snap.SnapControl: the report designer surface, a rich-text box whose Document keeps the data source the code gives it.
Namespace DevExpress.Snap
    Public Class SnapControl
        Inherits DevExpress.XtraRichEdit.RichEditControl
        Public ReadOnly Property Document As New SnapDocument()
        Public Shadows ReadOnly Property Options As New SnapControlOptions()

        Public Class SnapDocument
            Public Property DataSource As Object
        End Class
        Public Class SnapControlOptions
            Inherits DevExpress.XtraRichEdit.RichEditControlOptions
            Public ReadOnly Property SnapMailMergeVisualOptions As New MailMergeVisualOptions()
        End Class
        Public Class MailMergeVisualOptions
            Public Property DataSourceName As String
        End Class
    End Class
End Namespace
