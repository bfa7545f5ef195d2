' Stand-in for DevExpress.XtraBars.Ribbon.RibbonStatusBar: a WinForms StatusStrip showing its item links.
Namespace DevExpress.XtraBars.Ribbon
    Public Class RibbonStatusBar
        Inherits System.Windows.Forms.StatusStrip
        Public Sub New()
            Dock = System.Windows.Forms.DockStyle.Bottom
            SizingGrip = False
        End Sub
        Public ReadOnly Property ItemLinks As New DevExpress.XtraBars.BarItemLinkCollection()
        Public Property Ribbon As RibbonControl
        Public Property HideWhenMerging As DevExpress.Utils.DefaultBoolean
        Private _built As Boolean
        Protected Overrides Sub OnHandleCreated(e As EventArgs)
            MyBase.OnHandleCreated(e)
            ' Links are read once, at handle creation; unlike DevExpress, links changed later are
            ' not shown.
            If _built Then Return
            _built = True
            Dim imgs = If(Ribbon Is Nothing, Nothing, TryCast(Ribbon.Images, System.Windows.Forms.ImageList))
            For Each l In ItemLinks
                If Not l.Visible Then Continue For
                Items.Add(l.Item.CreateStripItem(False, imgs))
            Next
        End Sub
    End Class
End Namespace
