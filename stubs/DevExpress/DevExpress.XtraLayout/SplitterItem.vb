' Stand-in for DevExpress.XtraLayout.SplitterItem: a splitter in a layout (kept only).
Namespace DevExpress.XtraLayout
    Public Class SplitterItem
        Inherits BaseLayoutItem
    End Class
End Namespace
