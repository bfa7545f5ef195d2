' Stand-in for DevExpress.XtraEditors.Repository.RepositoryItemPictureEdit: picture editor settings.
Namespace DevExpress.XtraEditors.Repository
    Public Class RepositoryItemPictureEdit
        Inherits RepositoryItem
        Private _sizeMode As DevExpress.XtraEditors.Controls.PictureSizeMode
        Public Property SizeMode As DevExpress.XtraEditors.Controls.PictureSizeMode
            Get
                Return _sizeMode
            End Get
            Set(value As DevExpress.XtraEditors.Controls.PictureSizeMode)
                _sizeMode = value
                Changed()
            End Set
        End Property
        Public Property ShowMenu As Boolean = True
        Public Property PictureStoreMode As DevExpress.XtraEditors.Controls.PictureStoreMode
        Public Property PictureAlignment As System.Drawing.ContentAlignment = System.Drawing.ContentAlignment.MiddleCenter
        Public Property ShowZoomSubMenu As DevExpress.Utils.DefaultBoolean
        Public Property ZoomAccelerationFactor As Double = 1
    End Class
End Namespace
