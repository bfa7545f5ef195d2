' Stand-in for DevExpress.XtraLayout.TabbedControlGroup: layout groups shown as tabs; the controls of the unselected tabs are hidden.
Namespace DevExpress.XtraLayout
    Public Class TabbedControlGroup
        Inherits BaseLayoutItem
        Private _selected As LayoutControlGroup
        Public Event SelectedPageChanged As EventHandler
        Public ReadOnly Property TabPages As New TabPageList()
        Public Property SelectedTabPage As LayoutControlGroup
            Get
                Return If(_selected, TabPages.FirstOrDefault())
            End Get
            Set(value As LayoutControlGroup)
                _selected = value
                ShowSelected()
                RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
            End Set
        End Property
        Public Property SelectedTabPageIndex As Integer
            Get
                Return TabPages.IndexOf(SelectedTabPage)
            End Get
            Set(value As Integer)
                If value >= 0 AndAlso value < TabPages.Count Then SelectedTabPage = TabPages(value)
            End Set
        End Property
        ''' <summary>Shows the controls of the selected tab's items and hides the others.</summary>
        Public Sub ShowSelected()
            For Each p In TabPages
                Dim show = p Is SelectedTabPage
                For Each c In LayoutControl.ControlsOf(p)
                    c.Visible = show
                Next
            Next
        End Sub
    End Class
    ''' <summary>The tab groups of a TabbedControlGroup.</summary>
    Public Class TabPageList
        Inherits System.Collections.ObjectModel.Collection(Of LayoutControlGroup)
        Public Sub AddRange(groups As LayoutControlGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
        Public Sub AddRange(items As BaseLayoutItem())
            For Each g In items
                Add(DirectCast(g, LayoutControlGroup))
            Next
        End Sub
    End Class
End Namespace
