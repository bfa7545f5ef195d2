' Stand-in for DevExpress.XtraBars.Docking2010.Views.NoDocuments.NoDocumentsView: a document-manager view with no documents.
Namespace DevExpress.XtraBars.Docking2010.Views.NoDocuments
    Public Class NoDocumentsView
        Inherits DevExpress.XtraBars.Docking2010.Views.BaseView
        Public Sub New()
        End Sub
        Public Sub New(container As System.ComponentModel.IContainer)
        End Sub
    End Class
End Namespace
