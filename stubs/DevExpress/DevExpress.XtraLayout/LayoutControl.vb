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
                Dim r = CaptionBounds(it)
                If Not r.IsEmpty Then TextRenderer.DrawText(e.Graphics, it.Text, If(it.AppearanceItemCaption.Font, Font), r, ForeColor, TextFormatFlags.VerticalCenter Or TextFormatFlags.Left Or TextFormatFlags.EndEllipsis)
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
        ''' <summary>Where a shown item's caption is drawn and clicked: just before its control (the item's Location is within its group), TextSize or the text wide; empty when not shown.</summary>
        Private Function CaptionBounds(it As LayoutControlItem) As System.Drawing.Rectangle
            If Not it.TextVisible OrElse it.Control Is Nothing OrElse Not it.Control.Visible Then Return System.Drawing.Rectangle.Empty
            Dim w = Math.Max(CInt(it.TextSize.Width * _textScale), TextRenderer.MeasureText(it.Text, If(it.AppearanceItemCaption.Font, Font)).Width)
            ' Captions always go four pixels left of the control, and TextLocation and
            ' TextToControlDistance are not read here, whereas DevExpress places the caption by
            ' TextLocation.
            Return New System.Drawing.Rectangle(it.Control.Left - w - 4, it.Control.Top, w, it.Control.Height)
        End Function
        ' The controls are scaled to Mono's wider font; the captions' TextSize is in design pixels.
        Private _textScale As Single = 1
        Protected Overrides Sub ScaleControl(factor As System.Drawing.SizeF, specified As BoundsSpecified)
            MyBase.ScaleControl(factor, specified)
            _textScale *= factor.Width
        End Sub
        Private Function ItemAt(p As System.Drawing.Point) As BaseLayoutItem
            If Root Is Nothing Then Return Nothing
            Return ItemsOf(Root).OfType(Of LayoutControlItem)().FirstOrDefault(Function(i) CaptionBounds(i).Contains(p))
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
        ''' <summary>
        ''' BeginUpdate and EndUpdate do nothing here, unlike DevExpress, where layout changes are
        ''' held until EndUpdate.
        ''' </summary>
        Public Sub BeginUpdate()
        End Sub
        Public Sub EndUpdate()
        End Sub
        ''' <summary>
        ''' Empty here, so no item is resized, unlike DevExpress, where BestFit resizes the items to
        ''' fit their contents.
        ''' </summary>
        Public Sub BestFit()
        End Sub
    End Class
    ''' <summary>Customization form options (kept only).</summary>
    Public Class OptionsCustomizationForm
        Public Property DesignTimeCustomizationFormPositionAndSize As System.Nullable(Of System.Drawing.Rectangle)
    End Class
End Namespace
