' Stand-in for DevExpress.Utils.ToolTipItemCollection: the items of a SuperToolTip.
Namespace DevExpress.Utils
    Public Class ToolTipItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of BaseToolTipItem)
        Public Shadows Function Add(item As BaseToolTipItem) As Integer
            MyBase.Add(item)
            Return Count - 1
        End Function
        Public Function AddSeparator() As ToolTipSeparatorItem
            Dim s As New ToolTipSeparatorItem()
            MyBase.Add(s)
            Return s
        End Function
    End Class
End Namespace
