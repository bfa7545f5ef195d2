Partial Class frmMainHR
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents TabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabLookup As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents bsEmployees As System.Windows.Forms.BindingSource
    Friend WithEvents MCMainDataSet As Employees.MCMainDataSet
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents ApplicationMenu1 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents rmPrintOptions As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPrintQuick As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPrintPreview As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbUserFields As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbSpecialCurrent As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbSpecialLists As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents smallImages As System.Windows.Forms.ImageList
    Friend WithEvents lblRecordxOFx As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents rbDBMoveFirst As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMovePrevious As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMoveNext As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMoveLast As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBAddNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBPostChanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBCancelChanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblCurrentRecord As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents rbModuleSettings As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbHRLookup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbHRCalendar As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbGeneralDocs As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbCurrentDocs As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbNotes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDefaultFilter As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFilterActive As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFilterInactive As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFilterMaintenance As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbComprehensive As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRptTraining As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRptPhoneList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRptAddress As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRptGeneral As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRptRenewals As DevExpress.XtraBars.BarButtonItem
End Class
