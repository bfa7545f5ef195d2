Partial Class frmMainIssues
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    Friend WithEvents DefaultLookAndFeel1 As DevExpress.LookAndFeel.DefaultLookAndFeel
    Friend WithEvents smallImages As System.Windows.Forms.ImageList
    Friend WithEvents mediumImages As System.Windows.Forms.ImageList
    Friend WithEvents largeImages As System.Windows.Forms.ImageList
    Friend WithEvents bsIssues As System.Windows.Forms.BindingSource
    Friend WithEvents ObmeRelDataSet As IxreRix.ObmeRelDataSet
    Friend WithEvents taIssues As IxreRix.ObmeRelDataSetTableAdapters.IssuesTableAdapter
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents lblRecordxOFx As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents lblCurrentRecord As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents rbDBMoveFirst As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMovePrevious As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMoveNext As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMoveLast As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBAddNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBPostChanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBCancelChanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbAddRecord As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbSaveChanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFilterWizard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDefaultFilter As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFilterUrgent As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFilterOpen As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFilterAll As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmPrintOptions As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbPrintRecord As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbQuickPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPrintPreview As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbProductionCounts As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbModuleSettings As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbReportMaster As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbReportIssueWizard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRptDownTime As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRptStatus As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRptIssueParts As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRepTopTEN As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmRptCountsIssues As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbRptCounts7 As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRptCounts14 As DevExpress.XtraBars.BarButtonItem
End Class
