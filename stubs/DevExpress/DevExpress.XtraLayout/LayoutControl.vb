' Stand-in for DevExpress.XtraLayout.LayoutControl: a panel hosting its controls where the designer placed them, drawing the items' captions.
Namespace DevExpress.XtraLayout
    Public Class LayoutControl
        Inherits System.Windows.Forms.Panel
        Implements System.ComponentModel.ISupportInitialize
        Public Sub New()
            AutoScroll = True
        End Sub
        Public Property Root As LayoutControlGroup
        Public Property AllowCustomizationMenu As Boolean = True
        Public Property MenuManager As Object
        Public ReadOnly Property OptionsCustomizationForm As New OptionsCustomizationForm()
        Public ReadOnly Property OptionsView As New Object()
        Public ReadOnly Property LookAndFeel As New DevExpress.LookAndFeel.UserLookAndFeel()
        Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject()
        ''' <summary>All layout items under a group.</summary>
        Friend Shared Function ItemsOf(g As LayoutControlGroup) As IEnumerable(Of BaseLayoutItem)
            Dim all As New List(Of BaseLayoutItem)
            If g Is Nothing Then Return all
            For Each i In g.Items
                all.Add(i)
                If TypeOf i Is LayoutControlGroup Then all.AddRange(ItemsOf(CType(i, LayoutControlGroup)))
                If TypeOf i Is TabbedControlGroup Then
                    For Each p In CType(i, TabbedControlGroup).TabPages
                        all.Add(p)
                        all.AddRange(ItemsOf(p))
                    Next
                End If
            Next
            Return all
        End Function
        Friend Shared Function ControlsOf(g As LayoutControlGroup) As IEnumerable(Of System.Windows.Forms.Control)
            Return ItemsOf(g).OfType(Of LayoutControlItem)().Where(Function(i) i.Control IsNot Nothing).Select(Function(i) i.Control)
        End Function
        Protected Overrides Sub OnPaint(e As PaintEventArgs)
            MyBase.OnPaint(e)
            If Root Is Nothing Then Return
            For Each it In ItemsOf(Root).OfType(Of LayoutControlItem)()
                If Not it.TextVisible OrElse it.Text = "" OrElse it.Control Is Nothing OrElse Not it.Control.Visible Then Continue For
                Dim r As New System.Drawing.Rectangle(it.Location.X + 2 + AutoScrollPosition.X, it.Control.Top, Math.Max(10, it.Control.Left - it.Location.X - AutoScrollPosition.X - 2), it.Control.Height)
                TextRenderer.DrawText(e.Graphics, it.Text, If(it.AppearanceItemCaption.Font, Font), r, ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
            Next
            ' The tab headers of the tabbed groups; the selected one on a window-coloured ground.
            For Each t In ItemsOf(Root).OfType(Of TabbedControlGroup)()
                For Each h In t.Headers(Font, AutoScrollPosition.Y)
                    Dim r = h.Value
                    r.Offset(AutoScrollPosition)
                    If h.Key Is t.SelectedTabPage Then e.Graphics.FillRectangle(System.Drawing.SystemBrushes.Window, r)
                    e.Graphics.DrawRectangle(System.Drawing.SystemPens.ControlDark, r)
                    TextRenderer.DrawText(e.Graphics, h.Key.Text, Font, r, ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.HorizontalCenter)
                Next
            Next
        End Sub
        Private Function ItemAt(p As System.Drawing.Point) As BaseLayoutItem
            If Root Is Nothing Then Return Nothing
            Return ItemsOf(Root).OfType(Of LayoutControlItem)().FirstOrDefault(Function(i) New System.Drawing.Rectangle(i.Location.X + AutoScrollPosition.X, i.Location.Y + AutoScrollPosition.Y, i.Size.Width, i.Size.Height).Contains(p))
        End Function
        Protected Overrides Sub OnMouseClick(e As MouseEventArgs)
            MyBase.OnMouseClick(e)
            ' A click on a tab header brings that tab's group to the front.
            For Each t In ItemsOf(Root).OfType(Of TabbedControlGroup)()
                For Each h In t.Headers(Font, AutoScrollPosition.Y)
                    Dim r = h.Value
                    r.Offset(AutoScrollPosition)
                    If r.Contains(e.Location) Then
                        t.SelectedTabPage = h.Key
                        Invalidate()
                        Return
                    End If
                Next
            Next
            Dim i = ItemAt(e.Location)
            If i IsNot Nothing Then i.RaiseClick(False)
        End Sub
        Protected Overrides Sub OnMouseDoubleClick(e As MouseEventArgs)
            MyBase.OnMouseDoubleClick(e)
            Dim i = ItemAt(e.Location)
            If i IsNot Nothing Then i.RaiseClick(True)
        End Sub
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            If Root Is Nothing Then Return
            For Each t In ItemsOf(Root).OfType(Of TabbedControlGroup)()
                t.ShowSelected()
            Next
        End Sub
        Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
        End Sub
        Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
        End Sub
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
        End Sub
        Public Sub BestFit()
        End Sub
    End Class
    ''' <summary>Customization form options (kept only).</summary>
    Public Class OptionsCustomizationForm
        Public Property DesignTimeCustomizationFormPositionAndSize As System.Nullable(Of System.Drawing.Rectangle)
    End Class
End Namespace
