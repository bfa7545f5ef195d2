' Stand-in for DevExpress.XtraBars.BarManager: builds its bars as WinForms MenuStrip/ToolStrip/StatusStrip in the form's dock areas; items raise ItemClick.
Namespace DevExpress.XtraBars
    Public Class BarManager
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize
        Private _form As System.Windows.Forms.Control
        Private _initializing As Boolean
        Private _built As Boolean
        Public Event ItemClick As ItemClickEventHandler
        Public Sub New()
        End Sub
        Public Sub New(container As System.ComponentModel.IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public ReadOnly Property Bars As New BarsCollection(Me)
        Public ReadOnly Property Items As New BarManagerItems(Me)
        Public ReadOnly Property DockControls As New List(Of BarDockControl)
        Public ReadOnly Property Categories As New List(Of Object)
        Public Property MainMenu As Bar
        Public Property StatusBar As Bar
        Public Property MaxItemId As Integer
        ''' <summary>
        ''' Only an ImageList is used here; DevExpress also accepts an image collection.
        ''' </summary>
        Public Property Images As Object
        Public Property LargeImages As Object
        Public Property AllowCustomization As Boolean = True
        Public Property AllowQuickCustomization As Boolean = True
        Public Property AllowShowToolbarsPopup As Boolean = True
        Public Property AllowMoveBarOnToolbar As Boolean = True
        Public Property ShowFullMenus As Boolean
        Public Property ShowScreenTipsInToolbars As Boolean = True
        Public Property ShowShortcutInScreenTips As Boolean = True
        Public Property DockManager As Object
        Public Property Controller As Object
        Public Property HideBarsWhenMerging As Boolean = True
        Public Property Form As System.Windows.Forms.Control
            Get
                Return _form
            End Get
            Set(value As System.Windows.Forms.Control)
                _form = value
                If value IsNot Nothing Then AddHandler value.HandleCreated, Sub() Build()
            End Set
        End Property
        Friend Sub RaiseItemClick(sender As Object, e As ItemClickEventArgs)
            RaiseEvent ItemClick(sender, e)
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
            _initializing = True
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
            _initializing = False
            Build()
        End Sub
        ''' <summary>
        ''' No-op here, unlike DevExpress, which holds off bar updates until EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
        End Sub
        Public Sub ForceInitialize()
            Build()
        End Sub
        ''' <summary>Makes one strip per bar and puts it in the dock area of the bar's side.</summary>
        Private Sub Build()
            ' Builds only once; bars, links or visibility changed afterwards are not shown, unlike
            ' DevExpress, whose bars follow such changes at run time.
            If _built OrElse _initializing OrElse _form Is Nothing Then Return
            _built = True
            Dim imgs = TryCast(Images, System.Windows.Forms.ImageList)
            For Each b In Bars
                If Not b.Visible Then Continue For
                Dim strip As System.Windows.Forms.ToolStrip
                Dim isStatus = (b Is StatusBar OrElse b.DockStyle = BarDockStyle.Bottom)
                If isStatus Then
                    strip = New System.Windows.Forms.StatusStrip() With {.SizingGrip = False}
                ElseIf b Is MainMenu Then
                    strip = New System.Windows.Forms.MenuStrip()
                Else
                    strip = New System.Windows.Forms.ToolStrip()
                End If
                strip.Text = b.Text
                strip.Name = b.BarName
                strip.ImageList = imgs
                Dim springAdded As Boolean = False
                For Each l In b.ItemLinks
                    If Not l.Visible Then Continue For
                    If l.BeginGroup AndAlso strip.Items.Count > 0 AndAlso Not isStatus Then strip.Items.Add(New System.Windows.Forms.ToolStripSeparator())
                    If isStatus AndAlso l.Item.Alignment = BarItemLinkAlignment.Right AndAlso Not springAdded Then
                        strip.Items.Add(New System.Windows.Forms.ToolStripStatusLabel("") With {.Spring = True})
                        springAdded = True
                    End If
                    strip.Items.Add(l.Item.CreateStripItem(b Is MainMenu, imgs))
                Next
                b.Strip = strip
                ' Any dock style but Left or Right docks at the top, so a BarDockStyle.None bar,
                ' which DevExpress shows floating at FloatLocation, is docked at the top here.
                Dim wanted As System.Windows.Forms.DockStyle = If(isStatus, System.Windows.Forms.DockStyle.Bottom, If(b.DockStyle = BarDockStyle.Left, System.Windows.Forms.DockStyle.Left, If(b.DockStyle = BarDockStyle.Right, System.Windows.Forms.DockStyle.Right, System.Windows.Forms.DockStyle.Top)))
                Dim host As System.Windows.Forms.Control = Nothing
                If b.StandaloneBarDockControl IsNot Nothing Then host = b.StandaloneBarDockControl
                If host Is Nothing Then host = DockControls.FirstOrDefault(Function(d) d.Dock = wanted)
                If host Is Nothing Then
                    strip.Dock = wanted
                    _form.Controls.Add(strip)
                Else
                    strip.Dock = System.Windows.Forms.DockStyle.Top
                    host.Controls.Add(strip)
                    strip.BringToFront()
                    If wanted = System.Windows.Forms.DockStyle.Top OrElse wanted = System.Windows.Forms.DockStyle.Bottom Then
                        host.Height = host.Controls.Cast(Of System.Windows.Forms.Control)().Sum(Function(c) c.PreferredSize.Height)
                    Else
                        host.Width = strip.PreferredSize.Width
                    End If
                End If
            Next
        End Sub
    End Class
    ''' <summary>The bars of a BarManager.</summary>
    Public Class BarsCollection
        Inherits System.Collections.ObjectModel.Collection(Of Bar)
        Private ReadOnly _manager As BarManager
        Public Sub New(manager As BarManager)
            _manager = manager
        End Sub
        Public Sub AddRange(bars As Bar())
            For Each b In bars
                Add(b)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As Bar)
            item.Manager = _manager
            MyBase.InsertItem(index, item)
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As Bar
            Get
                Return Me.FirstOrDefault(Function(b) b.BarName = name)
            End Get
        End Property
    End Class
    ''' <summary>The items of a BarManager.</summary>
    Public Class BarManagerItems
        Inherits System.Collections.ObjectModel.Collection(Of BarItem)
        Private ReadOnly _manager As Object
        Public Sub New(manager As Object)
            _manager = manager
        End Sub
        Public Sub AddRange(items As BarItem())
            For Each i In items
                Add(i)
            Next
        End Sub
        Protected Overrides Sub InsertItem(index As Integer, item As BarItem)
            If TypeOf _manager Is BarManager Then item.Manager = CType(_manager, BarManager)
            If TypeOf _manager Is DevExpress.XtraBars.Ribbon.RibbonControl Then item.Ribbon = CType(_manager, DevExpress.XtraBars.Ribbon.RibbonControl)
            MyBase.InsertItem(index, item)
        End Sub
        Default Public Overloads ReadOnly Property Item(name As String) As BarItem
            Get
                Return Me.FirstOrDefault(Function(b) b.Name = name)
            End Get
        End Property
    End Class
End Namespace
