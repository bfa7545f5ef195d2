Imports DevExpress.XtraBars.Ribbon
Partial Class frmMainAssets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents rbRptWorkOrders As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRptAssetMaterials As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRptAssemblyMaterials As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbReportMaterials As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbRptPrintHistory As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRptPredictive As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDocuments As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPrintProperty As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPrintBarcode As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFilterMeters As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbAddRecord As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbSaveChanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFilterSelected As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFind As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFuelUsage As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbTripLog As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDefaultSafety As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbVendorAssignment As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPropertyAssignment As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmRptFuelUsages As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbRptFuelCurrent As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRptFuelAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRptTrips As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents largeImages As System.Windows.Forms.ImageList
    Friend WithEvents pageHome As RibbonPage
    Friend WithEvents rgRecords As RibbonPageGroup
    Friend WithEvents rgMeters As RibbonPageGroup
    Friend WithEvents rgAsset As RibbonPageGroup
    Friend WithEvents rgDocs As RibbonPageGroup
    Friend WithEvents rgDuplicate As RibbonPageGroup
    Friend WithEvents rgSearch As RibbonPageGroup
    Friend WithEvents rgExit As RibbonPageGroup
    Friend WithEvents pageFilters As RibbonPage
    Friend WithEvents rgFilters As RibbonPageGroup
    Friend WithEvents pageAsset As RibbonPage
    Friend WithEvents rgVehicle As RibbonPageGroup
    Friend WithEvents rgAssignments As RibbonPageGroup
    Friend WithEvents rpageReports As RibbonPage
    Friend WithEvents rgMainReport As RibbonPageGroup
    Friend WithEvents rgAssetReports As RibbonPageGroup
    Friend WithEvents rgPredictive As RibbonPageGroup
    Friend WithEvents rgLabels As RibbonPageGroup
    Friend WithEvents rgRptVehicles As RibbonPageGroup
    Friend WithEvents ribarSearch As DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents cboOwnership As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents dateLeaseEnd As DevExpress.XtraEditors.DateEdit
    Friend WithEvents dateLeaseStart As DevExpress.XtraEditors.DateEdit
    Friend WithEvents ckSelected As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents dateService As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cboMeterType As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents txtMeterReading As DevExpress.XtraEditors.CalcEdit
End Class
