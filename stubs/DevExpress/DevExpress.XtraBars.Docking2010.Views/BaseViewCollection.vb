' Stand-in for DevExpress.XtraBars.Docking2010.Views.BaseViewCollection: the views of a document manager.
Namespace DevExpress.XtraBars.Docking2010.Views
    Public Class BaseViewCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseView)
        Public Sub AddRange(views As BaseView())
            For Each v As BaseView In views
                Add(v)
            Next
        End Sub
    End Class
End Namespace
