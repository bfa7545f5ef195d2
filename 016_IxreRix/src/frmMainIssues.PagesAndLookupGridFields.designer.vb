Partial Class frmMainIssues
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents rbRptCountsMonth As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmAssignments As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbAssignmentCurrent As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbAssigmentRange As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRptPredictive As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbEditLines As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents ImageList2 As System.Windows.Forms.ImageList
    Friend WithEvents pageHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rgRecords As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgPrintOptions As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Private WithEvents rgFilters As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents pageReports As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rgMasterRpt As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgIssueReports As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgRptProduction As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgRptAssignments As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgRptPredictive As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents pnlShortcuts As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents TabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabLookup As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents memoReading As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents btnRefresh As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboViewOptions As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents gridLookup As DevExpress.XtraGrid.GridControl

    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView

    Friend WithEvents colIssueID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssueType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReportedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCrew As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDownTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLine As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssetID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassification As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContactName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContactPhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContactEMail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIssueDetails As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colManager As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAssignedTo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmployID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateResolved As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCompletionNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsCompleted As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEMailed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHasWO As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWorkID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSavedHistory As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReference As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents tabDetails As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents btnContact As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtPhone As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtContactName As DevExpress.XtraEditors.TextEdit
    Friend WithEvents btnClassification As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnIssue As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnCrew As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnAsset As DevExpress.XtraEditors.SimpleButton


End Class
