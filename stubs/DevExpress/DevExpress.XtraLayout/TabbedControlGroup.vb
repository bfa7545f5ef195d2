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
        ''' <summary>The tab headers the layout control draws and clicks: each shown page's caption, in a strip just above the pages' highest control (the group's top edge when they have none).</summary>
        Friend Function Headers(font As System.Drawing.Font, scrollY As Integer) As List(Of KeyValuePair(Of LayoutControlGroup, System.Drawing.Rectangle))
            Dim list As New List(Of KeyValuePair(Of LayoutControlGroup, System.Drawing.Rectangle))
            Dim tops = TabPages.SelectMany(Function(p) LayoutControl.ControlsOf(p)).Select(Function(c) c.Top - scrollY).ToList()
            Dim y = If(tops.Count > 0, tops.Min() - 22, Location.Y + 2)
            Dim x = Location.X + 2
            For Each p In TabPages
                If p.Visibility = LayoutVisibility.Never Then Continue For
                Dim w = TextRenderer.MeasureText(p.Text, font).Width + 12
                list.Add(New KeyValuePair(Of LayoutControlGroup, System.Drawing.Rectangle)(p, New System.Drawing.Rectangle(x, y, w, 20)))
                x += w
            Next
            Return list
        End Function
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
