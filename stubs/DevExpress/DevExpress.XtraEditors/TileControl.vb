' Stand-in for DevExpress.XtraEditors.TileControl: shows its groups' tiles as buttons in a scrolling flow panel; clicks raise ItemClick, double clicks ItemDoubleClick.
Namespace DevExpress.XtraEditors
    Public Class TileControl
        Inherits System.Windows.Forms.FlowLayoutPanel
        Public Event ItemClick As TileItemClickEventHandler
        Public Event ItemDoubleClick As TileItemClickEventHandler
        Public Event RightItemClick As TileItemClickEventHandler
        Public Sub New()
            Groups = New TileGroupCollection(Me)
            AutoScroll = True
            AllowDrop = False
        End Sub
        Public ReadOnly Property Groups As TileGroupCollection
        Public Property Images As Object
        Public Property ScrollMode As TileControlScrollMode
        Public Property DragSize As System.Drawing.Size
        Public Property AllowDrag As Boolean
        Public Property AllowSelectedItem As Boolean
        Public Property ItemSize As Integer = 120
        ''' <summary>
        ''' IndentBetweenGroups, IndentBetweenItems, ScrollMode, Orientation and ShowText are only
        ''' stored here, and every tile gets a fixed 4-pixel margin in one flow; DevExpress
        ''' TileControl lays out its groups and tiles by these values.
        ''' </summary>
        Public Property IndentBetweenGroups As Integer
        Public Property IndentBetweenItems As Integer
        Public Property MaxId As Integer
        Public Property Orientation As System.Windows.Forms.Orientation
        Public Property ShowText As Boolean
        Public Property ItemCheckMode As Integer
        Public Property ItemContentAnimation As Integer
        Public Property HorizontalContentAlignment As DevExpress.Utils.HorzAlignment
        Public Property VerticalContentAlignment As DevExpress.Utils.VertAlignment
        Public ReadOnly Property AppearanceItem As New TileItemAppearances()
        Public ReadOnly Property AppearanceText As New DevExpress.Utils.AppearanceObject()
        Public ReadOnly Property AppearanceGroupText As New DevExpress.Utils.AppearanceObject()
        Friend Sub RaiseItemClick(e As TileItemEventArgs)
            RaiseEvent ItemClick(Me, e)
        End Sub
        Friend Sub RaiseItemDoubleClick(e As TileItemEventArgs)
            RaiseEvent ItemDoubleClick(Me, e)
        End Sub
        ''' <summary>Remakes the tile buttons from the groups.</summary>
        Public Sub Rebuild()
            SuspendLayout()
            For Each c As Control In Controls.Cast(Of Control)().ToList()
                c.Dispose()
            Next
            Controls.Clear()
            Dim imgs = TryCast(Images, System.Windows.Forms.ImageList)
            For Each g In Groups
                If Not g.Visible Then Continue For
                For Each it In g.Items
                    Dim w = ItemSize, h = ItemSize
                    If it.ItemSize = TileItemSize.Wide OrElse it.ItemSize = TileItemSize.Large OrElse it.IsLarge Then w = ItemSize * 2 + 8
                    If it.ItemSize = TileItemSize.Large Then h = ItemSize * 2 + 8
                    If it.ItemSize = TileItemSize.Small Then w = ItemSize \ 2 : h = ItemSize \ 2
                    Dim b As New System.Windows.Forms.Button() With {.Size = New System.Drawing.Size(w, h), .Text = it.DisplayText(), .Visible = it.Visible, .Enabled = it.Enabled, .FlatStyle = FlatStyle.Flat, .ForeColor = System.Drawing.Color.White, .TextAlign = System.Drawing.ContentAlignment.BottomLeft, .Margin = New Padding(4), .Tag = it, .Name = it.Name}
                    Dim back = it.AppearanceItem.Normal.BackColor
                    b.BackColor = If(back.IsEmpty, System.Drawing.Color.SteelBlue, back)
                    If it.Image IsNot Nothing Then
                        b.Image = it.Image
                    ElseIf imgs IsNot Nothing AndAlso it.ImageIndex >= 0 AndAlso it.ImageIndex < imgs.Images.Count Then
                        b.Image = imgs.Images(it.ImageIndex)
                    End If
                    b.ImageAlign = System.Drawing.ContentAlignment.MiddleCenter
                    Dim item = it
                    AddHandler b.Click, Sub() item.PerformClick()
                    Dim lastUp = Date.MinValue
                    AddHandler b.MouseUp, Sub(s, e)
                                              If e.Button = MouseButtons.Right Then RaiseEvent RightItemClick(Me, New TileItemEventArgs(item))
                                              ' A Button raises no DoubleClick: two left clicks within the double-click time make one.
                                              If e.Button <> MouseButtons.Left Then Return
                                              If (Date.Now - lastUp).TotalMilliseconds <= SystemInformation.DoubleClickTime Then
                                                  lastUp = Date.MinValue
                                                  item.PerformDoubleClick()
                                              Else
                                                  lastUp = Date.Now
                                              End If
                                          End Sub
                    it.Button = b
                    Controls.Add(b)
                Next
            Next
            ResumeLayout()
        End Sub
    End Class
    ''' <summary>The groups of a TileControl.</summary>
    Public Class TileGroupCollection
        Inherits System.Collections.ObjectModel.Collection(Of TileGroup)
        Private ReadOnly _control As TileControl
        Public Sub New(control As TileControl)
            _control = control
        End Sub
        Public Sub AddRange(groups As TileGroup())
            For Each g In groups
                Add(g)
            Next
        End Sub
        ''' <summary>
        ''' Only inserting a group rebuilds the tiles here; removing or clearing groups leaves the
        ''' old buttons shown until Rebuild is called, unlike TileControl, which updates its view.
        ''' </summary>
        Protected Overrides Sub InsertItem(index As Integer, item As TileGroup)
            item.Control = _control
            MyBase.InsertItem(index, item)
            _control.Rebuild()
        End Sub
    End Class
End Namespace
