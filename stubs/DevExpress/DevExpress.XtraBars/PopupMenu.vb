' Stand-in for DevExpress.XtraBars.PopupMenu: a context menu of bar items, shown as a WinForms ContextMenuStrip.
Namespace DevExpress.XtraBars
    Public Class PopupMenu
        Inherits System.ComponentModel.Component
        Implements System.ComponentModel.ISupportInitialize
        Private ReadOnly _links As New BarItemLinkCollection()
        Public Event Popup As EventHandler
        Public Event CloseUp As EventHandler
        Public Event BeforePopup As System.ComponentModel.CancelEventHandler
        Public Sub New()
        End Sub
        Public Sub New(container As System.ComponentModel.IContainer)
            If container IsNot Nothing Then container.Add(Me)
        End Sub
        Public Property Manager As BarManager
        Public Property Ribbon As Object
        Public Property Name As String = ""
        Public Property MenuCaption As String = ""
        Public Property ShowCaption As Boolean
        Public Property MenuDrawMode As MenuDrawMode
        Public ReadOnly Property LinksPersistInfo As New LinksInfo()
        Public ReadOnly Property ItemLinks As BarItemLinkCollection
            Get
                _links.AddFrom(LinksPersistInfo)
                Return _links
            End Get
        End Property
        Public Sub AddItem(item As BarItem)
            ItemLinks.Add(item)
        End Sub
        Public Sub AddItems(items As BarItem())
            ItemLinks.AddRange(items)
        End Sub
        Public Sub ClearLinks()
            ItemLinks.Clear()
        End Sub
        ''' <summary>
        ''' MenuCaption and ShowCaption go unused here, so the menu shows no caption header as
        ''' DevExpress does.
        ''' </summary>
        Public Sub ShowPopup(position As System.Drawing.Point)
            Dim c As New System.ComponentModel.CancelEventArgs()
            RaiseEvent BeforePopup(Me, c)
            If c.Cancel Then Return
            Dim imgs = If(Manager Is Nothing, Nothing, TryCast(Manager.Images, System.Windows.Forms.ImageList))
            Dim menu As New System.Windows.Forms.ContextMenuStrip()
            For Each l In ItemLinks
                If Not l.Visible Then Continue For
                If l.BeginGroup AndAlso menu.Items.Count > 0 Then menu.Items.Add(New System.Windows.Forms.ToolStripSeparator())
                menu.Items.Add(l.Item.CreateStripItem(True, imgs))
            Next
            AddHandler menu.Closed, Sub() RaiseEvent CloseUp(Me, EventArgs.Empty)
            RaiseEvent Popup(Me, EventArgs.Empty)
            menu.Show(position)
        End Sub
        Public Sub ShowPopup(manager As BarManager, position As System.Drawing.Point)
            If Me.Manager Is Nothing Then Me.Manager = manager
            ShowPopup(position)
        End Sub
        ''' <summary>
        ''' Empty here; DevExpress closes the shown menu.
        ''' </summary>
        Public Sub HidePopup()
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
    End Class
End Namespace
