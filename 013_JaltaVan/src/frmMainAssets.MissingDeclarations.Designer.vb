Partial Class frmMainAssets

    ' Controls and layout items that InitializeComponentIdentificationGroup arranges but no designer piece declares.
    ' The layout items are created here so that part runs; the controls stay unset as that part leaves them.
    Friend WithEvents lblOwnerType As New DevExpress.XtraLayout.LayoutControlItem()
    Friend WithEvents lblPONo As New DevExpress.XtraLayout.LayoutControlItem()
    Friend WithEvents lblDateWarranty As New DevExpress.XtraLayout.LayoutControlItem()
    Friend WithEvents LayoutControlItem17 As New DevExpress.XtraLayout.LayoutControlItem()
    Friend WithEvents LayoutControlItem18 As New DevExpress.XtraLayout.LayoutControlItem()
    Friend WithEvents btnSafetyIns As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSpecialField As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnOwnerType As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLeaseFrom As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ckActive As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents cboOwnerType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtPONumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblWarrantyPeriod As DevExpress.XtraEditors.LabelControl
End Class
