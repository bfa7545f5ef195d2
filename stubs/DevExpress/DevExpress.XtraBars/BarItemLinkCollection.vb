' Stand-in for DevExpress.XtraBars.BarItemLinkCollection: the items of a bar, menu or ribbon group.
Namespace DevExpress.XtraBars
    Public Class BarItemLinkCollection
        Inherits System.Collections.ObjectModel.Collection(Of BarItemLink)
        Public Shadows Function Add(item As BarItem) As BarItemLink
            Dim l As New BarItemLink(item)
            MyBase.Add(l)
            Return l
        End Function
        Public Shadows Function Add(item As BarItem, beginGroup As Boolean) As BarItemLink
            Dim l = Add(item)
            l.BeginGroup = beginGroup
            Return l
        End Function
        ''' <summary>
        ''' keyTip and dropDownKeyTip are ignored here; DevExpress stores them as the link's key
        ''' tips.
        ''' </summary>
        Public Shadows Function Add(item As BarItem, beginGroup As Boolean, keyTip As String, dropDownKeyTip As String, visible As Boolean) As BarItemLink
            Dim l = Add(item, beginGroup)
            l.Visible = visible
            Return l
        End Function
        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Public Shadows Sub Remove(item As BarItem)
            For Each l In Me.ToArray()
                If l.Item Is item Then MyBase.Remove(l)
            Next
        End Sub
        Public Sub AddFrom(infos As LinksInfo)
            For Each i In infos
                If i.Item IsNot Nothing Then
                    Dim l = Add(i.Item)
                    l.BeginGroup = i.BeginGroup
                    l.Visible = i.Visible
                End If
            Next
            infos.Clear()
        End Sub
    End Class
End Namespace
