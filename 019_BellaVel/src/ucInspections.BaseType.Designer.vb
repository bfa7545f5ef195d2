Partial Class ucInspections
    Inherits DevExpress.XtraEditors.XtraUserControl

End Class
