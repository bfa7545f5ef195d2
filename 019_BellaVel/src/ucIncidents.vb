' Declares the fields of a DevExpress user control for incident records, in a designer-generated
' partial class. The fields hold ribbon commands for moving between records, editing, printing,
' reports, filters, help and exit, plus a main incident grid with its columns and an attachments
' tab with its own grid and navigator. A BindingSource, a typed dataset and two table adapters are
' held beside the controls. Every control field is WithEvents, so any Handles clause in another
' part of this partial class can attach to it. The four Short constants are the only non-control
' members, and the Variables region is empty.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class ucIncidents
    Inherits DevExpress.XtraEditors.XtraUserControl

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The record navigation buttons are WithEvents. Assigning a new object to one of these fields
    ''' detaches Handles-based handlers from the old object and attaches them to the new one.
    ''' </summary>
    Friend WithEvents rbDBMovePrevious As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMoveNext As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMoveLast As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Each of the add, delete, post and cancel commands is a separate BarButtonItem, so each can
    ''' be enabled or hidden on its own.
    ''' </summary>
    Friend WithEvents rbDBAddNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBPostChanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBCancelChanges As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' An ApplicationMenu is the drop-down shown from the ribbon's application button. It holds
    ''' items the same way a PopupMenu does.
    ''' </summary>
    Friend WithEvents ApplicationMenu1 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    Friend WithEvents rbCreateWO As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbWorkersComp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbEmployeeReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbWitnessReports As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' Ribbon page groups only arrange bar items on a ribbon page. The click events come from the
    ''' BarButtonItem fields, not from these groups.
    ''' </summary>
    Friend WithEvents rgOptions As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgSupport As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rpReports As DevExpress.XtraBars.Ribbon.RibbonPage
    ''' <summary>
    ''' A BindingSource keeps a zero-based Position over its list and raises change notifications
    ''' that bound editors follow.
    ''' </summary>
    Friend WithEvents bsIncidents As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The field has the same name as its type. Inside the class the plain name ObmeRelDataSet
    ''' refers to this field, so the types here are written with the BellaVel prefix.
    ''' </summary>
    Friend WithEvents ObmeRelDataSet As BellaVel.ObmeRelDataSet
    ''' <summary>
    ''' A typed table adapter moves rows between its database table and the matching DataTable in a
    ''' typed dataset, such as the one held by the field above.
    ''' </summary>
    Friend WithEvents taIncidents As BellaVel.ObmeRelDataSetTableAdapters.IncidentsTableAdapter
    ''' <summary>
    ''' BarStaticItem fields only display text on a bar. Their captions are set in code rather than
    ''' typed in by the user.
    ''' </summary>
    Friend WithEvents lblRecordxOFx As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents lblCurrentRecord As DevExpress.XtraBars.BarStaticItem
    ''' <summary>
    ''' The text editor is txtIncTime. The field named txtTime is its LayoutControlItem, not an
    ''' editor, so code that reads the time value must use txtIncTime.
    ''' </summary>
    Friend WithEvents txtIncTime As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtTime As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Each edit button sits in its own LayoutControlItem, with an EmptySpaceItem as a spacer, so
    ''' moving or removing a button means changing its layout item as well.
    ''' </summary>
    Friend WithEvents btnEditDetails As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem9 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem6 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btnEditTreatment As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem16 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem7 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btnEditImmediate As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem8 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btnEditBasicCause As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LayoutControlItem18 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem9 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents btnEditReview As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEditCorrective As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Label1 is a plain Windows Forms Label, unlike the DevExpress editors around it.
    ''' </summary>
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LayoutControlItem19 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem21 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem11 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents LayoutControlItem20 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem10 As DevExpress.XtraLayout.EmptySpaceItem
    ''' <summary>
    ''' The attachments tab page holds a group control with the link buttons, a grid and a
    ''' DataNavigator.
    ''' </summary>
    Friend WithEvents tabAttachments As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents btnOpenLink As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents btnEditLink As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' gridAttachments shows its rows through GridView2, and the DataNavigator dataAttachments
    ''' offers move and edit buttons for a data source.
    ''' </summary>
    Friend WithEvents gridAttachments As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents dataAttachments As DevExpress.XtraEditors.DataNavigator
    ''' <summary>
    ''' bsAttachments is a second BindingSource, separate from bsIncidents, so it keeps its own
    ''' current position.
    ''' </summary>
    Friend WithEvents bsAttachments As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The attachment grid columns need names that are unique within the class. That is why the
    ''' description column here is colDescription1, while the incident grid keeps colDescription.
    ''' </summary>
    Friend WithEvents colAttachID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParentID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLink As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModule As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAttType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription1 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Declared with its full type name for the same reason as taIncidents: the unqualified
    ''' ObmeRelDataSet name inside this class refers to the field.
    ''' </summary>
    Friend WithEvents taAttachments As BellaVel.ObmeRelDataSetTableAdapters.AttachmentsTableAdapter
    ''' <summary>
    ''' A BarSubItem opens a drop-down of linked bar items. The print commands declared after it can
    ''' be its links.
    ''' </summary>
    Friend WithEvents rmPrintOptions As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbPrintIncident As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbQuicKAssignPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPrintPreview As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFilterWizard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDefaultSort As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgFilters As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rbReportWizard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRptIncidentFields As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgRptWizard As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgRptFields As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgPrintOptions As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' A ComboBoxEdit lets the user type free text as well as pick from its item list, unless its
    ''' text editing is turned off.
    ''' </summary>
    Friend WithEvents cboRootCause As DevExpress.XtraEditors.ComboBoxEdit
    ''' <summary>
    ''' A SplitContainerControl has two panels, and either panel can be collapsed.
    ''' </summary>
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    ''' <summary>
    ''' GridControl1 is the incident grid and GridView1 is its view. Each GridColumn below shows the
    ''' data field named by its FieldName.
    ''' </summary>
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    ''' <summary>
    ''' Code that looks up columns by these field names must use them exactly as spelled, for
    ''' example colServerity.
    ''' </summary>
    Friend WithEvents colIncidentID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReference As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmployName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmployID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmployRef As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSex As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colShift As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAge As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHireDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIncType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIncDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIncTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateReported As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTreatmentType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWorkStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInjuries As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEstCosts As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNatureDamage As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEquipID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEquipName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLocation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWitness As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMadeAssignment As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobProcedures As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colJobInstructions As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colServerity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colProbability As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRootCause As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTreatmentProvided As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colImmediateCause As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBasicCause As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCorrectiveAction As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSafetyReview As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInvestigatedBy As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInvestDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSupervisor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSuperDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmployee As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEmployDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCoordinator As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCoordDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlantManager As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colManagerDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWorkID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCaseID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCaseNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDaysLost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' These check editors hold a Checked Boolean, and their CheckedChanged events are available
    ''' through WithEvents.
    ''' </summary>
    Friend WithEvents ckShowGrouping As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ckFilterRow As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents rbFind As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbExit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rgFind As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    Friend WithEvents rgExit As DevExpress.XtraBars.Ribbon.RibbonPageGroup
    ''' <summary>
    ''' The grid options drop-down holds the print, save and reset commands declared after it.
    ''' </summary>
    Friend WithEvents rmGridOptions As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbGridPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbGridSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbGridReset As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' A PopupMenu is shown only when code calls ShowPopup, for example at the mouse position over
    ''' the grid.
    ''' </summary>
    Friend WithEvents GridPopupMenu As DevExpress.XtraBars.PopupMenu
    ''' <summary>
    ''' A repository item can be set as the in-place editor of any grid column, and several columns
    ''' can share it. An image combo shows an image chosen by index from an assigned image list.
    ''' </summary>
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    ''' <summary>
    ''' The type is written unqualified, so System.Windows.Forms must be imported for this file to
    ''' compile.
    ''' </summary>
    Friend WithEvents IncTypes As ImageList
    ''' <summary>
    ''' The help drop-down groups the two help commands that follow it.
    ''' </summary>
    Friend WithEvents rmHelp As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbBrowseHelp As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' The field has the same name as its type, so inside this class the plain name OpenFileDialog
    ''' means this field; the type is therefore written fully qualified.
    ''' </summary>
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog

#Region "Constants"
    ''' <summary>
    ''' A Const with no access modifier is Private, so these four values are visible only inside
    ''' this class. Declared as Short, they are 1502 to 1508 in steps of two, and every value must
    ''' stay within -32768 to 32767.
    ''' </summary>
    Const Acc_Injuries As Short = 1502
    Const Acc_Root As Short = 1504
    Const Acc_Damages As Short = 1506
    Const Acc_Jobs As Short = 1508
#End Region

#Region "Variables"
#End Region

End Class
