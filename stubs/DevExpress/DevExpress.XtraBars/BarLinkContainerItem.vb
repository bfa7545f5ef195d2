' Stand-in for DevExpress.XtraBars.BarLinkContainerItem: an item holding other items (base of sub-menus).
Namespace DevExpress.XtraBars
    Public Class BarLinkContainerItem
        Inherits BarItem
        Private ReadOnly _links As New BarItemLinkCollection()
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
        Public Event Popup As EventHandler
        Public Event CloseUp As EventHandler
        ''' <summary>
        ''' Builds a WinForms menu item or drop-down button for the container. The library draws its
        ''' own bar links and has no ToolStrip items.
        ''' </summary>
        Public Overrides Function CreateStripItem(inMenu As Boolean, images As System.Windows.Forms.ImageList) As System.Windows.Forms.ToolStripItem
            Dim t As System.Windows.Forms.ToolStripDropDownItem
            If inMenu Then
                t = New System.Windows.Forms.ToolStripMenuItem(Caption)
            Else
                t = New System.Windows.Forms.ToolStripDropDownButton(Caption)
            End If
            Track(t, images)
            FillDropDown(t, images)
            AddHandler t.DropDownOpening, Sub()
                                              RaiseEvent Popup(Me, EventArgs.Empty)
                                              ' The drop-down is refilled on each opening, so
                                              ' links added after the item was built still appear.
                                              FillDropDown(t, images)
                                          End Sub
            AddHandler t.DropDownClosed, Sub() RaiseEvent CloseUp(Me, EventArgs.Empty)
            Return t
        End Function
        Private Sub FillDropDown(t As System.Windows.Forms.ToolStripDropDownItem, images As System.Windows.Forms.ImageList)
            t.DropDownItems.Clear()
            For Each l In ItemLinks
                If Not l.Visible Then Continue For
                If l.BeginGroup AndAlso t.DropDownItems.Count > 0 Then t.DropDownItems.Add(New System.Windows.Forms.ToolStripSeparator())
                t.DropDownItems.Add(l.Item.CreateStripItem(True, images))
            Next
        End Sub
    End Class
End Namespace
