Partial Class frmTileMenu1
    Inherits DevExpress.XtraEditors.XtraForm

End Class
