' Stand-in for DevExpress.XtraBars.Ribbon.RibbonControl: shows its pages as WinForms tabs, each with a tool strip of its groups' items; items raise ItemClick; the quick-access toolbar stands above the tabs, the page header items at their right.
Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonControl
        Inherits System.Windows.Forms.Control
        Implements System.ComponentModel.ISupportInitialize
        Private ReadOnly _tabs As New System.Windows.Forms.TabControl() With {.Dock = System.Windows.Forms.DockStyle.Fill}
        Private ReadOnly _quickAccess As New System.Windows.Forms.ToolStrip() With {.Dock = System.Windows.Forms.DockStyle.Top, .GripStyle = ToolStripGripStyle.Hidden, .Visible = False}
        Private ReadOnly _header As New System.Windows.Forms.ToolStrip() With {.Dock = System.Windows.Forms.DockStyle.None, .GripStyle = ToolStripGripStyle.Hidden, .AutoSize = True, .Anchor = AnchorStyles.Top Or AnchorStyles.Right}
        Private _built As Boolean
        Private _selectedPage As RibbonPage
        Public Event ItemClick As DevExpress.XtraBars.ItemClickEventHandler
        Public Event SelectedPageChanged As EventHandler
        Public Sub New()
            Pages = New RibbonPageCollection(Me)
            Items = New DevExpress.XtraBars.BarManagerItems(Me)
            Dock = System.Windows.Forms.DockStyle.Top
            Height = 100
            Controls.Add(_header)
            Controls.Add(_tabs)
            Controls.Add(_quickAccess)
            Items.Add(ExpandCollapseItem)
            AddHandler _tabs.SelectedIndexChanged, Sub()
                                                       Dim p = Pages.Concat(PageCategories.SelectMany(Function(c) c.Pages)).FirstOrDefault(Function(x) x.Tab Is _tabs.SelectedTab)
                                                       If p IsNot Nothing Then _selectedPage = p
                                                       RaiseEvent SelectedPageChanged(Me, EventArgs.Empty)
                                                   End Sub
        End Sub
        Public ReadOnly Property Pages As RibbonPageCollection
        Public ReadOnly Property Items As DevExpress.XtraBars.BarManagerItems
        Public ReadOnly Property PageCategories As New RibbonPageCategoryCollection()
        Public ReadOnly Property Toolbar As New RibbonQuickAccessToolbar()
        Public ReadOnly Property PageHeaderItemLinks As New DevExpress.XtraBars.BarItemLinkCollection()
        Public ReadOnly Property RepositoryItems As New RepositoryItemList()
        Public ReadOnly Property ExpandCollapseItem As New DevExpress.XtraBars.BarButtonItem()
        Public Property ApplicationButtonDropDownControl As Object
        Public Property ApplicationButtonText As String = ""
        Public Property ApplicationCaption As String = ""
        Public Property ApplicationIcon As System.Drawing.Bitmap
        Public Property RibbonStyle As RibbonControlStyle
        Public Property ColorScheme As RibbonControlColorScheme
        Public Property ShowApplicationButton As DevExpress.Utils.DefaultBoolean
        Public Property ShowExpandCollapseButton As DevExpress.Utils.DefaultBoolean
        Public Property ShowToolbarCustomizeItem As Boolean = True
        Public Property ShowPageHeadersMode As ShowPageHeadersMode
        ''' <summary>
        ''' ToolbarLocation is only stored: Rebuild places the quick-access items above the tabs
        ''' whatever its value, whereas DevExpress moves or hides the toolbar as set.
        ''' </summary>
        Public Property ToolbarLocation As RibbonQuickAccessToolbarLocation
        Public Property StatusBar As RibbonStatusBar
        Public Property Images As Object
        Public Property LargeImages As Object
        Public Property MaxItemId As Integer
        Public Property Controller As Object
        ''' <summary>
        ''' Minimized is only stored in this stub and MinimizedChanged is never raised; in
        ''' DevExpress a minimized ribbon shows only its page headers.
        ''' </summary>
        Public Property Minimized As Boolean
        Public Event MinimizedChanged As EventHandler
        Public Property AutoSizeItems As Boolean
        Public Property AllowMinimizeRibbon As Boolean = True
        Public Property MdiMergeStyle As Integer
        Public Property SelectedPage As RibbonPage
            Get
                Return _selectedPage
            End Get
            Set(value As RibbonPage)
                _selectedPage = value
                If value IsNot Nothing AndAlso value.Tab IsNot Nothing AndAlso _tabs.TabPages.Contains(value.Tab) Then _tabs.SelectedTab = value.Tab
            End Set
        End Property
        Friend Sub RaiseItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs)
            RaiseEvent ItemClick(sender, e)
        End Sub
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            _built = True
            Rebuild()
        End Sub
        ''' <summary>Remakes the tabs from the application menu and the visible pages.</summary>
        Friend Sub Rebuild()
            If Not _built Then Return
            Dim imgs = TryCast(Images, System.Windows.Forms.ImageList)
            _tabs.TabPages.Clear()
            Dim app = TryCast(ApplicationButtonDropDownControl, DevExpress.XtraBars.PopupMenu)
            If app IsNot Nothing AndAlso ShowApplicationButton <> DevExpress.Utils.DefaultBoolean.False Then
                ' In this stub the application menu becomes an ordinary first tab that holds its
                ' links, whereas the DevExpress application button opens that menu as a drop-down.
                Dim tp As New System.Windows.Forms.TabPage(If(ApplicationButtonText <> "", ApplicationButtonText, "File"))
                tp.Controls.Add(MakeStrip(app.ItemLinks.Select(Function(l) l), imgs))
                _tabs.TabPages.Add(tp)
            End If
            For Each p In Pages.Concat(PageCategories.Where(Function(c) c.Visible).SelectMany(Function(c) c.Pages))
                If Not p.Visible Then
                    p.Tab = Nothing
                    Continue For
                End If
                Dim tp As New System.Windows.Forms.TabPage(p.Text)
                Dim links As New List(Of DevExpress.XtraBars.BarItemLink)
                For Each g In p.Groups
                    If Not g.Visible Then Continue For
                    Dim first = True
                    For Each l In g.ItemLinks
                        ' Page groups become one tool strip split by separators, without the group
                        ' captions DevExpress draws; the BeginGroup flag set here stays on the
                        ' link.
                        If first AndAlso links.Count > 0 Then l.BeginGroup = True
                        first = False
                        links.Add(l)
                    Next
                Next
                tp.Controls.Add(MakeStrip(links, imgs))
                p.Tab = tp
                _tabs.TabPages.Add(tp)
            Next
            ' The quick-access toolbar stands above the page tabs.
            _quickAccess.Items.Clear()
            _quickAccess.ImageList = imgs
            For Each l In Toolbar.ItemLinks
                If l.Visible Then _quickAccess.Items.Add(l.Item.CreateStripItem(False, imgs))
            Next
            _quickAccess.Visible = _quickAccess.Items.Count > 0
            ' The page header items stand at the right of the page tabs.
            _header.Items.Clear()
            _header.ImageList = imgs
            For Each l In PageHeaderItemLinks
                If l.Visible Then _header.Items.Add(l.Item.CreateStripItem(False, imgs))
            Next
            _header.Visible = _header.Items.Count > 0
            _header.Location = New System.Drawing.Point(Width - _header.PreferredSize.Width, 0)
            _header.BringToFront()
            If _selectedPage IsNot Nothing AndAlso _selectedPage.Tab IsNot Nothing Then
                _tabs.SelectedTab = _selectedPage.Tab
            ElseIf _tabs.TabPages.Count > 1 AndAlso app IsNot Nothing Then
                _tabs.SelectedIndex = 1
            End If
        End Sub
        Private Function MakeStrip(links As IEnumerable(Of DevExpress.XtraBars.BarItemLink), imgs As System.Windows.Forms.ImageList) As System.Windows.Forms.ToolStrip
            Dim strip As New System.Windows.Forms.ToolStrip() With {.Dock = System.Windows.Forms.DockStyle.Fill, .GripStyle = ToolStripGripStyle.Hidden, .ImageList = imgs, .LayoutStyle = ToolStripLayoutStyle.Flow}
            For Each l In links
                If Not l.Visible Then Continue For
                If l.BeginGroup AndAlso strip.Items.Count > 0 Then strip.Items.Add(New System.Windows.Forms.ToolStripSeparator())
                strip.Items.Add(l.Item.CreateStripItem(False, imgs))
            Next
            Return strip
        End Function
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Public Sub ForceInitialize()
        End Sub
        ''' <summary>
        ''' Does nothing in this stub, whereas DevExpress merges the other ribbon's pages and items
        ''' into this one and UnMergeRibbon undoes that.
        ''' </summary>
        Public Sub MergeRibbon(other As RibbonControl)
        End Sub
        Public Sub UnMergeRibbon()
        End Sub
    End Class
    ''' <summary>The page categories of a ribbon.</summary>
    Public Class RibbonPageCategoryCollection
        Inherits System.Collections.ObjectModel.Collection(Of RibbonPageCategory)
        Public Sub AddRange(categories As RibbonPageCategory())
            For Each c In categories
                Add(c)
            Next
        End Sub
    End Class
    ''' <summary>The repository items kept by a ribbon.</summary>
    Public Class RepositoryItemList
        Inherits System.Collections.ObjectModel.Collection(Of DevExpress.XtraEditors.Repository.RepositoryItem)
        Public Sub AddRange(items As DevExpress.XtraEditors.Repository.RepositoryItem())
            For Each i In items
                Add(i)
            Next
        End Sub
    End Class
End Namespace
