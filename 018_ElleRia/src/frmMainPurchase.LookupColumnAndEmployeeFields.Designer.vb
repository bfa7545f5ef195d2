Partial Class frmMainPurchase
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents colDateOrdered As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostCenter As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCategory As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRequesterID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUsedOn As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colApproved As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCarrier As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostTaxes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostOther As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsBlanket As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTaxable As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendorID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBuyer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colApproval1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colApproval2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colApproval3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProject As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCostTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTemp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShipTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComments As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContact As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClientCnt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTaskUID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUseEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSentEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMailTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDepartment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassification As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPOPrinted As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReqPrinted As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBlanketCnt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLastChange As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPromised As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colConfirmation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInvoiceNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateCompleted As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmployCnt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReqNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDocNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendorReference As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTerms As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFOB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDatePaid As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPaymentMethod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRecorded As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTaskRef As DevExpress.XtraGrid.Columns.GridColumn

    Friend WithEvents rbDuplicatePO As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRefresh As DevExpress.XtraBars.BarButtonItem

    Friend WithEvents txtSubTotal As DevExpress.XtraEditors.TextEdit
    Friend WithEvents lblSubTotal As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents MCMainDataSetBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MCMainDataSet As ElleRia.MCMainDataSet
    Friend WithEvents bsEmployees As System.Windows.Forms.BindingSource
    Friend WithEvents taEmployees As ElleRia.MCMainDataSetTableAdapters.EmployeesTableAdapter
    Friend WithEvents mployLookUpEdit As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents rbAbout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ckPrintTerms As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckPrintNotes As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckPrintSpecial As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LayoutControlItem28 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem29 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem25 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents rbAddItem As DevExpress.XtraBars.BarButtonItem


End Class
