Partial Class frmMainTools
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents lblSerialNumber As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtSerialNumber As DevExpress.XtraEditors.TextEdit
    Friend WithEvents bsTools As System.Windows.Forms.BindingSource
    Friend WithEvents MCMainDataSet As Tools_Database.MCMainDataSet
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents ApplicationMenu1 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents rmPrintOptions As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbPrintRecord As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbQuickPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPrintPreview As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents smallImages As System.Windows.Forms.ImageList
    Friend WithEvents rbDBMoveFirst As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMovePrevious As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMoveNext As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMoveLast As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBAddNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBPostChanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBCancelChanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents lblRecordxOFx As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents lblCurrentRecord As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents rbCheckOut As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbToolNotes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFilterCheckedOut As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rvFilterPastDue As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFilterAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbInspectAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbInspectEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbInspectDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbInspectDeleteRange As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbHistoryDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbHistoryDeleteRange As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbHistoryEdit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRptCheckedOut As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRptOverDue As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRptAllAvailable As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRptAllTools As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRptFutureInspections As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPrintHistory As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPrintInspectLog As DevExpress.XtraBars.BarButtonItem
End Class
