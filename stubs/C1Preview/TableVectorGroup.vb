' Stands in for C1.C1Preview.TableVectorGroup, a group of table rows (e.g. repeated as page header).
Namespace C1.C1Preview
    Public Class TableVectorGroup
        Public Property PageHeader As Boolean
        Public ReadOnly Property Style As New Style
    End Class
End Namespace
