' Holds the field declarations of a DevExpress ribbon form for parts, together with a block of
' private Short code constants. The fields fall into a few groups: grids with their views and
' columns, BindingSource objects, two typed data sets with table adapters for one of them, ribbon
' items and menus, layout items and a few editors. Each control field is Friend and WithEvents. A
' method in this class with a Handles clause naming one of them is therefore attached to whatever
' object the field holds, and code elsewhere in the assembly can reach the control directly. The
' DesignerGenerated attribute marks the class as one the Windows Forms designer maintains.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMainParts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' GridView5 and the GridColumn fields after it are separate objects from gridCosts. A column
    ''' shows only after it is added to a view's Columns collection and that view is attached to a
    ''' GridControl.
    ''' </summary>
    Friend WithEvents GridView5 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCostID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParentID3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDate1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendorID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendorName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents gridCosts As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' bsParts_Costs is a BindingSource, and controls bound to it follow its Current position, so
    ''' moving that position changes which row those controls show.
    ''' </summary>
    Friend WithEvents bsParts_Costs As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' This field has the same name as its type. Inside this class the bare name MCMainDataSet
    ''' means the field, so the type has to be written as LanbeRex.MCMainDataSet, as this line
    ''' does.
    ''' </summary>
    Friend WithEvents MCMainDataSet As LanbeRex.MCMainDataSet
    ''' <summary>
    ''' RibbonControl1 owns the bar items below. A BarButtonItem appears only where a link to it is
    ''' placed on a page group, the application menu or a sub-menu.
    ''' </summary>
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents ApplicationMenu1 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    ''' <summary>
    ''' rmPrintOptions, like rmSpecialFields, mnuInventoryReport and menuMoveByDates, is a
    ''' BarSubItem that opens a list of links to other bar items.
    ''' </summary>
    Friend WithEvents rmPrintOptions As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbPrintRecord As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbQuickPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPrintPreview As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmSpecialFields As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbSpecialCurrent As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbSpecialLists As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbExitModule As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' smallImages is an ImageList, and items that use it pick images by index, so reordering its
    ''' images changes the icons those items show.
    ''' </summary>
    Friend WithEvents smallImages As System.Windows.Forms.ImageList
    ''' <summary>
    ''' The rbDB buttons each raise ItemClick through their WithEvents field. A Handles clause on
    ''' one of them keeps working when the field is given a new object, because WithEvents moves the
    ''' handler to the new instance.
    ''' </summary>
    Friend WithEvents rbDBFirst As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBPrevious As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBNext As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBLast As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBAdd As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBDelete As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBPost As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBCancel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbClipPaste As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbClipCopy As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbClipCut As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' lblRecordxOFx and lblCurrentRecord are BarStaticItem fields that show text and take no
    ''' input, so their Caption changes only when code sets it.
    ''' </summary>
    Friend WithEvents lblRecordxOFx As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents lblCurrentRecord As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents rbPartsCheckout As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPartLookup As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPartNotes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbModuleSettings As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbSortUnderstock As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbSortDefault As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbSortLocation As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbSortClassifications As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbInventoryReportPDF As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRepordWizard As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbUnderstckReport As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbReportMovement As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbInventoryTransfer As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents mnuInventoryReport As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbInventoryReportExcel As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbRptMovebyDates As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents menuMoveByDates As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbRptMovebyInventory As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnOrderInfo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ckOnOrder As DevExpress.XtraEditors.CheckEdit
    ''' <summary>
    ''' LayoutControlItem fields place controls inside a layout control, while EmptySpaceItem33 only
    ''' fills space between items.
    ''' </summary>
    Friend WithEvents LayoutControlItem7 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItem8 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem33 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents tabPOHistory As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents gridBuy As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView9 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents bsBuy As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' As with MCMainDataSet, the field name hides the type name inside this class, which is why
    ''' the type is written as LanbeRex.ZalroZaDataSet.
    ''' </summary>
    Friend WithEvents ZalroZaDataSet As LanbeRex.ZalroZaDataSet
    ''' <summary>
    ''' Adapters from ZalroZaDataSetTableAdapters fill ZalroZaDataSet. A DataRelation only links tables
    ''' inside one DataSet, so the data sets themselves do not relate POItems and Purchase rows to
    ''' Inventory rows.
    ''' </summary>
    Friend WithEvents taPOItems As LanbeRex.ZalroZaDataSetTableAdapters.POItemsTableAdapter
    Friend WithEvents colItemID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPO_ID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPartID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQty2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colQtyReceived As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitPrice1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCompleted As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPODate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClientCnt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTaskCnt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPropCnt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCatCnt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitType1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPartNo1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPartRef As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateReceived As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInvoiced As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemNo As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' BuyPopup is a PopupMenu, which shows only when code calls ShowPopup on it. The rbBuyGrid
    ''' items below are bar items whose links it can hold.
    ''' </summary>
    Friend WithEvents BuyPopup As DevExpress.XtraBars.PopupMenu
    Friend WithEvents rbBuyGridPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbBuyGridSave As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbBuyGridReset As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents bsPurchase As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' taPurchase, like taPOItems, is a typed adapter whose Fill loads rows into a table of
    ''' ZalroZaDataSet, and bsPurchase can show only rows that have been filled there.
    ''' </summary>
    Friend WithEvents taPurchase As LanbeRex.ZalroZaDataSetTableAdapters.PurchaseTableAdapter
    ''' <summary>
    ''' POLookUpEdit is a repository item, an editor template a grid column uses through its
    ''' ColumnEdit property. It shows a display value for a stored key, looked up in its own
    ''' DataSource.
    ''' </summary>
    Friend WithEvents POLookUpEdit As DevExpress.XtraEditors.Repository.RepositoryItemLookUpEdit
    Friend WithEvents colStorageBin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStorageAisle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents rbAbout As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' txtBarcodeFind is a ButtonEdit, a text box with buttons beside it, and typed text and button
    ''' clicks raise separate events.
    ''' </summary>
    Friend WithEvents txtBarcodeFind As DevExpress.XtraEditors.ButtonEdit
    Friend WithEvents colSelected As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' These codes are private to the class. The first six rise in steps of five from 3010 to 3035,
    ''' leaving unused values between them.
    ''' </summary>
    Private Const Parts_Class As Short = 3010
    Private Const Parts_Maker As Short = 3015
    Private Const Parts_Location As Short = 3020
    Private Const Parts_Storage As Short = 3025
    Private Const Parts_Account As Short = 3030
    Private Const Parts_UnitType As Short = 3035

    ''' <summary>
    ''' The eight user codes run without gaps from 3040 to 3047, so Parts_User n equals Parts_User1
    ''' + n − 1 for n from 1 to 8; for example, Parts_User5 is 3040 + 4 = 3044. All of them lie well
    ''' inside the Short range, which tops out at 32767.
    ''' </summary>
    Private Const Parts_User1 As Short = 3040
    Private Const Parts_User2 As Short = 3041
    Private Const Parts_User3 As Short = 3042
    Private Const Parts_User4 As Short = 3043
    Private Const Parts_User5 As Short = 3044
    Private Const Parts_User6 As Short = 3045
    Private Const Parts_User7 As Short = 3046
    Private Const Parts_User8 As Short = 3047

End Class
