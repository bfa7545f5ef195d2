' Stand-in for DevExpress.XtraBars.LinksInfo: the list of LinkPersistInfo of a bar or sub-menu.
Namespace DevExpress.XtraBars
    Public Class LinksInfo
        Inherits System.Collections.ObjectModel.Collection(Of LinkPersistInfo)
        Public Sub AddRange(infos As LinkPersistInfo())
            For Each i In infos
                Add(i)
            Next
        End Sub
    End Class
End Namespace
