' Stand-in for DevExpress.XtraLayout.EmptySpaceItem: an empty layout cell.
Namespace DevExpress.XtraLayout
    Public Class EmptySpaceItem
        Inherits BaseLayoutItem
        Public Sub New()
            TextVisible = False
        End Sub
    End Class
End Namespace
