Partial Class frmMainParts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm


#Region " Windows Form Designer generated code "

    Friend WithEvents LayoutControlItem41 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents TabbedControlGroup1 As DevExpress.XtraLayout.TabbedControlGroup
    Friend WithEvents groupPicture As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem39 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem23 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem24 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem38 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem25 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents lblpicPicture As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem42 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents groupBarcode As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblBarcodeText As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem27 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem28 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem15 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem16 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem17 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem18 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem20 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents lblPicBarCode As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem40 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents groupMovement As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItem26 As DevExpress.XtraLayout.LayoutControlItem

    Friend WithEvents lblLastActivityDate As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblLastActivityType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem12 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem13 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem29 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem14 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem19 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents groupPurchaseCosts As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblCosts As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem30 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem31 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents tab_Group As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents EmptySpaceItem27 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem28 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents lblPartGroups As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem43 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem45 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem29 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents groupUserFields As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblUser1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblUser5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblUser2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblUser6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblUser3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem26 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents lblUser7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblUser8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem50 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem44 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblUser4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem32 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents lblUnitType As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents cboUnitType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents calcUnitPrice As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents calcItemsUnit As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents ckSelected As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents calcComparePrice As DevExpress.XtraEditors.CalcEdit
    Friend WithEvents bsPartsVendors As System.Windows.Forms.BindingSource
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl

    Friend WithEvents txtStorageBin As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtStorageAisle As DevExpress.XtraEditors.TextEdit

#End Region

End Class
