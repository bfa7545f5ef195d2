' Stand-in for DevExpress.XtraTab.XtraTabPageCollection: the pages of an XtraTabControl, indexed as XtraTabPage.
Namespace DevExpress.XtraTab
    Public Class XtraTabPageCollection
        Inherits System.Windows.Forms.TabControl.TabPageCollection
        Public Sub New(owner As XtraTabControl)
            MyBase.New(owner)
        End Sub
        Default Public Shadows ReadOnly Property Item(index As Integer) As XtraTabPage
            Get
                Return CType(MyBase.Item(index), XtraTabPage)
            End Get
        End Property
    End Class
End Namespace
