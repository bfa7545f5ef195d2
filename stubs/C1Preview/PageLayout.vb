' Stands in for C1.C1Preview.PageLayout: page header, page footer and page settings of a document.
Namespace C1.C1Preview
    Public Class PageLayout
        Public Property PageHeader As RenderObject
        Public Property PageFooter As RenderObject
        Public Property PageSettings As New C1PageSettings
    End Class
End Namespace
