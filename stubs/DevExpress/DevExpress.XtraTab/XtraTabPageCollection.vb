' Stand-in for DevExpress.XtraTab.XtraTabPageCollection: every page of an XtraTabControl, hidden ones included,
' indexed as XtraTabPage; the WinForms tab control beneath shows the visible ones in the same order.
Namespace DevExpress.XtraTab
    Public Class XtraTabPageCollection
        Inherits System.Windows.Forms.TabControl.TabPageCollection
        Private ReadOnly pages As New List(Of XtraTabPage)
        Public Sub New(owner As XtraTabControl)
            MyBase.New(owner)
        End Sub
        Public Shadows Sub Add(page As XtraTabPage)
            Insert(pages.Count, page)
        End Sub
        Public Shadows Sub AddRange(newPages As XtraTabPage())
            For Each p As XtraTabPage In newPages
                Add(p)
            Next
        End Sub
        Public Shadows Sub Insert(index As Integer, page As XtraTabPage)
            pages.Insert(index, page)
            page.Owner = Me
            Show(page)
        End Sub
        Public Shadows Sub Remove(page As XtraTabPage)
            pages.Remove(page)
            page.Owner = Nothing
            MyBase.Remove(page)
        End Sub
        Public Shadows Sub Clear()
            pages.Clear()
            MyBase.Clear()
        End Sub
        Public Shadows Function Contains(page As XtraTabPage) As Boolean
            Return pages.Contains(page)
        End Function
        Public Shadows Function IndexOf(page As XtraTabPage) As Integer
            Return pages.IndexOf(page)
        End Function
        Public Shadows ReadOnly Property Count As Integer
            Get
                Return pages.Count
            End Get
        End Property
        Default Public Shadows ReadOnly Property Item(index As Integer) As XtraTabPage
            Get
                Return pages(index)
            End Get
        End Property
        Public Shadows Function GetEnumerator() As IEnumerator(Of XtraTabPage)
            Return pages.GetEnumerator()
        End Function
        ''' <summary>Puts a page on the tab control at its place among the visible pages, or takes it off when hidden.</summary>
        Friend Sub Show(page As XtraTabPage)
            MyBase.Remove(page)
            If Not page.PageVisible Then Return
            Dim visibleBefore = 0
            For Each p In pages
                If p Is page Then Exit For
                If p.PageVisible Then visibleBefore += 1
            Next
            MyBase.Insert(visibleBefore, page)
        End Sub
    End Class
End Namespace
