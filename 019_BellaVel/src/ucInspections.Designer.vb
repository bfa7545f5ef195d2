<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ucInspections
    Inherits DevExpress.XtraEditors.XtraUserControl

    'UserControl overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents pageHome As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents rgRecords As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents RibbonStatusBar1 As DevExpress.XtraBars.Ribbon.RibbonStatusBar
    Friend WithEvents TabControl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents tabLookup As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents tabDetails As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LayoutControl1 As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents ckRegenerate As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents spinXXCriteria As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents cboFrequency As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents dateScheduleStart As DevExpress.XtraEditors.DateEdit
    Friend WithEvents txtDescription As DevExpress.XtraEditors.TextEdit
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents groupDescription As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblDescription As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents groupSchedule As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblScheduleStart As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents groupRecurrance As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblFrequency As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblXXCriteria As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents btnInspector3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnInspector2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnInspector1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnLocation As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnClassification As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents txtGroup As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtInspect3 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtInspect2 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtComments As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents txtInspect1 As DevExpress.XtraEditors.TextEdit
    Friend WithEvents dateInspected As DevExpress.XtraEditors.DateEdit
    Friend WithEvents cboStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents groupStatus As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblStatus As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblDateInspected As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents groupAssignments As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblClassification As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblLocation As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents groupInspectors As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblInspect1 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblInspect2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblInspect3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem5 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem6 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents groupComments As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblComments As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents groupInspectionGroup As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents lblGroup As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents smallImages As System.Windows.Forms.ImageList
    Friend WithEvents rbDBMoveFirst As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMovePrevious As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMoveNext As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMoveLast As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBAddNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBSaveChanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBCancelChanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents largeImages As System.Windows.Forms.ImageList
    Friend WithEvents rbAddNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbSaveChanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbEditInspection As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFilterNotGenerated As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFilterDefault As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbInspectReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbClose As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgEdit As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgFilters As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgReports As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgClose As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents gridLookup As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents btnEditInspections As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnSelectInspections As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents EmptySpaceItem1 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem2 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents EmptySpaceItem3 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents bsInspections As System.Windows.Forms.BindingSource
    Friend WithEvents ObmeRelDataSet As BellaVel.ObmeRelDataSet
    Friend WithEvents colInspectionID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStartDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateInspected As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRecurranceInfo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRecurrXX As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colComments As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGenerated As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassification As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLocation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroupName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroupID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInspector1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInspector2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInspector3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReference As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents taInspections As BellaVel.ObmeRelDataSetTableAdapters.InspectionsTableAdapter
    Friend WithEvents lblRecordxOFx As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents txtReference As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Reference As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents lblCurrentRecord As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents ApplicationMenu1 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents rmPrintOptions As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbPrintInspection As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbQuicKAssignPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPrintPreview As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFilterWizard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rpFilters As DevExpress.XtraBars.Ribbon.RibbonPage
    Friend WithEvents btEditComments As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem4 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents rbGenerate As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgGenerate As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents cboClassification As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents cboLocation As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents rmDatabases As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbPurgeDates As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmGridOptions As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbGridPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbGridSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbGridReset As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents GridPopupMenu As DevExpress.XtraBars.PopupMenu
    Friend WithEvents rmHelp As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbBrowseHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
End Class
