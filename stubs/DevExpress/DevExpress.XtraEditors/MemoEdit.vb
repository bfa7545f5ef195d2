' Stand-in for DevExpress.XtraEditors.MemoEdit: a multi-line TextEdit.
Namespace DevExpress.XtraEditors
    Public Class MemoEdit
        Inherits TextEdit
        Public Sub New()
            MyBase.New()
            Box.Multiline = True
            Box.ScrollBars = ScrollBars.Vertical
            Box.AcceptsReturn = True
        End Sub
        Protected Overrides Function CreateRepositoryItem() As DevExpress.XtraEditors.Repository.RepositoryItem
            Return New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        End Function
        ''' <summary>
        ''' Only stored; nothing here reads it.
        ''' </summary>
        Public Property UseOptimizedRendering As Boolean
        Public Shadows ReadOnly Property Properties As DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit
            Get
                Return CType(MyBase.Properties, DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit)
            End Get
        End Property
    End Class
End Namespace
