' Stand-in for DevExpress.XtraNavBar.NavBarControl: shows its groups as captioned sections of link labels (or the active group's container).
Namespace DevExpress.XtraNavBar
    ''' <summary>
    ''' DevExpress's NavBarControl draws its groups and links itself; this stub instead derives from
    ''' FlowLayoutPanel and stacks real buttons and link labels top to bottom.
    ''' </summary>
    Public Class NavBarControl
        Inherits System.Windows.Forms.FlowLayoutPanel
        Implements System.ComponentModel.ISupportInitialize
        Private _active As NavBarGroup
        Public Event ActiveGroupChanged As NavBarGroupEventHandler
        Public Event LinkClicked As NavBarLinkEventHandler
        Public Sub New()
            Groups = New NavBarGroupCollection(Me)
            FlowDirection = System.Windows.Forms.FlowDirection.TopDown
            WrapContents = False
            AutoScroll = True
        End Sub
        Public ReadOnly Property Groups As NavBarGroupCollection
        Public ReadOnly Property Items As New NavBarItemCollection()
        Public ReadOnly Property OptionsNavPane As New NavPaneOptions()
        Public ReadOnly Property Appearance As New Object()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public Property SmallImages As Object
        Public Property LargeImages As Object
        Public Property View As Object
        Public Property PaintStyleName As String = ""
        Public Property StoreDefaultPaintStyleName As Boolean
        ''' <summary>
        ''' PaintStyleKind, View and PaintStyleName are only stored; Build never reads them, so the
        ''' bar looks the same whatever they hold, unlike DevExpress, where they switch the view.
        ''' </summary>
        Public Property PaintStyleKind As NavBarViewKind
        Public Property ActiveGroup As NavBarGroup
            Get
                Return If(_active, Groups.FirstOrDefault())
            End Get
            Set(value As NavBarGroup)
                If _active Is value Then Return
                _active = value
                RaiseEvent ActiveGroupChanged(Me, New NavBarGroupEventArgs(value))
            End Set
        End Property
        Friend Sub RaiseLinkClicked(sender As Object, e As NavBarLinkEventArgs)
            RaiseEvent LinkClicked(sender, e)
        End Sub
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ' The controls are built only when the handle is created, so groups or links added
            ' afterwards do not appear, unlike DevExpress, which shows them as they change.
            Build()
        End Sub
        ''' <summary>Makes a caption button per group and a link label per item link.</summary>
        Private Sub Build()
            For Each c As Control In Controls.Cast(Of Control)().ToList()
                If TypeOf c Is LinkLabel OrElse TypeOf c Is Button Then Controls.Remove(c)
            Next
            For Each g In Groups
                If Not g.Visible Then Continue For
                Dim grp = g
                Dim head As New System.Windows.Forms.Button() With {.Text = g.Caption, .Width = Math.Max(80, Width - 8), .FlatStyle = FlatStyle.Flat, .TextAlign = System.Drawing.ContentAlignment.MiddleLeft}
                AddHandler head.Click, Sub() ActiveGroup = grp
                Controls.Add(head)
                If g.ControlContainer IsNot Nothing Then
                    Controls.Add(g.ControlContainer)
                    g.ControlContainer.Width = Math.Max(80, Width - 8)
                End If
                For Each l In g.ItemLinks
                    Dim link = l
                    Dim lbl As New System.Windows.Forms.LinkLabel() With {.Text = l.Item.Caption, .AutoSize = True, .Visible = l.Item.Visible AndAlso l.Visible, .Enabled = l.Item.Enabled, .Margin = New Padding(12, 2, 2, 2)}
                    AddHandler lbl.LinkClicked, Sub()
                                                    link.Item.PerformClick()
                                                    RaiseLinkClicked(link.Item, New NavBarLinkEventArgs(link))
                                                End Sub
                    l.Item.Shown.Add(lbl)
                    Controls.Add(lbl)
                Next
            Next
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        ''' <summary>
        ''' BeginUpdate and EndUpdate are empty here; in DevExpress they hold repainting until
        ''' EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
        End Sub
    End Class
    ''' <summary>The groups of a navigation bar.</summary>
    Public Class NavBarGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavBarGroup)
        Private ReadOnly _bar As NavBarControl
        Public Sub New(bar As NavBarControl)
            _bar = bar
        End Sub
        Public Sub AddRange(groups As NavBarGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
        ''' <summary>The group with this name, or Nothing.</summary>
        Default Public Overloads ReadOnly Property Item(name As String) As NavBarGroup
            Get
                Return Me.FirstOrDefault(Function(g) g.Name = name)
            End Get
        End Property
        Protected Overrides Sub InsertItem(index As Integer, item As NavBarGroup)
            item.NavBar = _bar
            MyBase.InsertItem(index, item)
        End Sub
    End Class
    ''' <summary>The items of a navigation bar.</summary>
    Public Class NavBarItemCollection
        Inherits System.Collections.ObjectModel.Collection(Of NavBarItem)
        Public Sub AddRange(items As NavBarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class
    ''' <summary>Navigation pane options (kept only).</summary>
    Public Class NavPaneOptions
        Public Property ExpandedWidth As Integer
        Public Property ShowOverflowButton As Boolean = True
        Public Property ShowOverflowPanel As Boolean = True
        Public Property ShowExpandButton As Boolean = True
        Public Property NavPaneState As Integer
    End Class
End Namespace
