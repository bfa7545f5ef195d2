Partial Class frmMainPurchase
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents rbBudgets As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPODocs As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDocNotes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPOComments As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmComments As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbReqNotes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFilterDefault As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFilterWizard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFilterOpenPOs As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFilterOpenReqs As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFilterAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbInvntoryDB As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbSuppliersDB As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbEmployeeDB As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbMailComposer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFaxCoverSheet As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPrintEnvelope As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbReporWizard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmBackOrderReport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbRptAgingToday As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRptAging30 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRptAging60 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRptAging90 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbReceivingReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPurchaseItemsReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbMainRequisition As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbMailOuote As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbMailPurchaseOrder As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbSendApprovalEmail As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbAddNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbSaveChanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents rpageHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rgRecords As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgQuickOpts As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgCurrentDoc As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpageGo As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rgGoOptions As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgPrintOptions As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgSupportDBs As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpageFilters As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rgFilters As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents pageMail As DevExpress.XtraBars.Ribbon.RibbonPage
End Class
