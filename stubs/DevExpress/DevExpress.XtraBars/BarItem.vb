' Stand-in for DevExpress.XtraBars.BarItem: a command shown by its links as WinForms menu/tool strip items; clicking raises ItemClick.
Namespace DevExpress.XtraBars
    Public Class BarItem
        Inherits System.ComponentModel.Component
        Private _caption As String = ""
        Private _enabled As Boolean = True
        Private _visibility As BarItemVisibility = BarItemVisibility.Always
        Private _imageIndex As Integer = -1
        Private _glyph As System.Drawing.Image
        ''' <summary>The WinForms strip items that show this item.</summary>
        Protected ReadOnly Shown As New List(Of System.Windows.Forms.ToolStripItem)
        Public Event ItemClick As ItemClickEventHandler
        Public Event ItemPress As ItemClickEventHandler
        ''' <summary>
        ''' Never raised here, unlike DevExpress, where double-clicking a link raises it.
        ''' </summary>
        Public Event ItemDoubleClick As ItemClickEventHandler
        Public Sub New()
        End Sub
        Public Property CausesValidation As Boolean
        Public Property Caption As String
            Get
                Return _caption
            End Get
            Set(value As String)
                _caption = value
                For Each t In Shown
                    t.Text = value
                Next
            End Set
        End Property
        Public Property Enabled As Boolean
            Get
                Return _enabled
            End Get
            Set(value As Boolean)
                _enabled = value
                For Each t In Shown
                    t.Enabled = value
                Next
            End Set
        End Property
        Public Property Visibility As BarItemVisibility
            Get
                Return _visibility
            End Get
            Set(value As BarItemVisibility)
                _visibility = value
                For Each t In Shown
                    t.Visible = IsShown
                Next
            End Set
        End Property
        Protected ReadOnly Property IsShown As Boolean
            Get
                Return _visibility = BarItemVisibility.Always OrElse _visibility = BarItemVisibility.OnlyInRuntime
            End Get
        End Property
        Public Property ImageIndex As Integer
            Get
                Return _imageIndex
            End Get
            Set(value As Integer)
                ' Unlike Glyph, a new index is not copied to strip items already made; DevExpress
                ' redraws the item's links with the new image.
                _imageIndex = value
            End Set
        End Property
        Public Property Glyph As System.Drawing.Image
            Get
                Return _glyph
            End Get
            Set(value As System.Drawing.Image)
                _glyph = value
                For Each t In Shown
                    t.Image = value
                Next
            End Set
        End Property
        Public Property Id As Integer
        Public Property Name As String = ""
        Public Property LargeGlyph As System.Drawing.Image
        Public Property LargeImageIndex As Integer = -1
        Public Property ImageIndexDisabled As Integer = -1
        Public Property LargeImageIndexDisabled As Integer = -1
        Public Property GlyphDisabled As System.Drawing.Image
        Public Property Hint As String = ""
        Public Property Description As String = ""
        Public Property SuperTip As DevExpress.Utils.SuperToolTip
        Public Property ItemShortcut As BarShortcut
        Public Property Tag As Object
        Public Property Manager As BarManager
        Public Property Ribbon As DevExpress.XtraBars.Ribbon.RibbonControl
        Public Property Alignment As BarItemLinkAlignment
        Public Property PaintStyle As BarItemPaintStyle
        Public Property Border As BarItemBorderStyle
        Public Property Width As Integer
        Public Property AllowHtmlText As DevExpress.Utils.DefaultBoolean
        Public Property CategoryGuid As Guid
        Public Property ShowItemShortcut As DevExpress.Utils.DefaultBoolean
        Public Property RibbonStyle As Integer
        Public Property MergeType As Integer
        Public Property MergeOrder As Integer
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property ItemAppearance As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property Links As New List(Of BarItemLink)
        ''' <summary>Raises ItemClick as a click on the item does.</summary>
        Public Overridable Sub PerformClick()
            OnClick(New BarItemLink(Me))
        End Sub
        Protected Overridable Sub OnClick(link As BarItemLink)
            If Not _enabled Then Return
            Dim e As New ItemClickEventArgs(Me, link)
            RaiseEvent ItemPress(Me, e)
            RaiseEvent ItemClick(Me, e)
            If Manager IsNot Nothing Then Manager.RaiseItemClick(Me, e)
            If Ribbon IsNot Nothing Then Ribbon.RaiseItemClick(Me, e)
        End Sub
        ''' <summary>Makes the strip item that shows this item in a menu (inMenu) or a bar.</summary>
        Public Overridable Function CreateStripItem(inMenu As Boolean, images As System.Windows.Forms.ImageList) As System.Windows.Forms.ToolStripItem
            Dim t As System.Windows.Forms.ToolStripItem
            If inMenu Then
                Dim mi As New System.Windows.Forms.ToolStripMenuItem(_caption)
                ' Only menu items get the shortcut, and a combination WinForms rejects throws from
                ' ShortcutKeys and is dropped; DevExpress runs item shortcuts through its bar
                ' manager, not only from menus.
                If ItemShortcut IsNot Nothing AndAlso ItemShortcut.Key <> Keys.None Then
                    Try
                        mi.ShortcutKeys = ItemShortcut.Key
                    Catch
                    End Try
                End If
                t = mi
            Else
                t = New System.Windows.Forms.ToolStripButton(_caption)
            End If
            Track(t, images)
            AddHandler t.Click, Sub() OnClick(New BarItemLink(Me))
            Return t
        End Function
        ''' <summary>Keeps a strip item in step with this item's caption, state and image.</summary>
        Protected Sub Track(t As System.Windows.Forms.ToolStripItem, images As System.Windows.Forms.ImageList)
            t.Text = _caption
            t.Name = Name
            t.Enabled = _enabled
            t.Visible = IsShown
            t.ToolTipText = If(SuperTip IsNot Nothing, SuperTip.ToString(), Hint)
            If _glyph IsNot Nothing Then
                t.Image = _glyph
            ElseIf images IsNot Nothing AndAlso _imageIndex >= 0 AndAlso _imageIndex < images.Images.Count Then
                t.Image = images.Images(_imageIndex)
            End If
            If Alignment = BarItemLinkAlignment.Right Then t.Alignment = ToolStripItemAlignment.Right
            t.Tag = Me
            Shown.Add(t)
        End Sub
        ''' <summary>
        ''' Does nothing here; in DevExpress it repaints the item's links.
        ''' </summary>
        Public Sub Refresh()
        End Sub
    End Class
End Namespace
