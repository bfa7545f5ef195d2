' Stand-in for DevExpress.XtraBars.Ribbon.RibbonPageCollection: the pages of a ribbon or page category.
Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonPageCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPage)
        Private ReadOnly _ribbon As RibbonControl
        Public Sub New(ribbon As RibbonControl)
            _ribbon = ribbon
        End Sub
        Public Sub AddRange(pages As RibbonPage())
            For Each p In pages
                Add(p)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As RibbonPage)
            If _ribbon IsNot Nothing Then item.Ribbon = _ribbon
            MyBase.InsertItem(index, item)
            If _ribbon IsNot Nothing Then _ribbon.Rebuild()
        End Sub
        ''' <summary>
        ''' Clear goes through ClearItems, not this, so it triggers no rebuild here, unlike
        ''' DevExpress, whose ribbon drops cleared pages.
        ''' </summary>
        Protected Overrides Sub RemoveItem(index As Integer)
            MyBase.RemoveItem(index)
            If _ribbon IsNot Nothing Then _ribbon.Rebuild()
        End Sub
        Default Public Overloads ReadOnly Property Item(text As String) As RibbonPage
            Get
                Return Me.FirstOrDefault(Function(p) p.Text = text)
            End Get
        End Property
    End Class
End Namespace
