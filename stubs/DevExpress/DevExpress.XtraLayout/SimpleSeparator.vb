' Stand-in for DevExpress.XtraLayout.SimpleSeparator: a separator line in a layout.
Namespace DevExpress.XtraLayout
    Public Class SimpleSeparator
        Inherits BaseLayoutItem
    End Class
End Namespace
