' Stand-in for DevExpress.XtraBars.BarLargeButtonItem: a large bar button; shown like a BarButtonItem.
Namespace DevExpress.XtraBars
    Public Class BarLargeButtonItem
        Inherits BarButtonItem
        Public Property CaptionAlignment As Integer
        Public Property MinSize As System.Drawing.Size
    End Class
End Namespace
