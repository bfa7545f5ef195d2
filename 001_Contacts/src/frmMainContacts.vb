' Declares the fields of the ribbon-based contacts form: grid columns for a contacts grid and a
' separate links grid, ribbon menus and buttons for printing, record movement, filtering, grid
' layout and help, two BindingSources with a typed dataset and a contacts table adapter, and a run
' of integer constants plus one property typed Object. Every control field is declared Friend
' WithEvents, so handlers elsewhere in the class can attach to them with Handles clauses. Nothing
' here creates or wires these objects, so each field stays Nothing until it is assigned.
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraTreeList
Imports DevExpress.XtraTreeList.Columns
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars.Docking
Imports DevExpress.Utils
Imports Microsoft.Win32
Imports sellezoEventLogger
Imports sellezoFunctions
Imports zalsaRex
Imports drabeRex

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMainContacts
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer

    Friend WithEvents colTitle3 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The colField columns run from 10 down to 1 in declaration order, but the order fields are
    ''' declared in does not set the order in which columns appear in a grid.
    ''' </summary>
    Friend WithEvents colField10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colField9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colField8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colField7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colField6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colField5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colField4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colField3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colField2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colField1 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The colTitle columns from 10 down to 4, with colTitle3 above, use the same numbering 3 to 10
    ''' as the colField run, so code that picks columns by number has to keep both runs in step.
    ''' </summary>
    Friend WithEvents colTitle10 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle9 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle4 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' gridLinked, bsLinks and the LinkID, ParentID1, ChildID and Description1 columns form a group
    ''' of their own, apart from the contacts columns further down, and colDescription1 and
    ''' colDescription2 are separate fields.
    ''' </summary>
    Friend WithEvents gridLinked As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' A BindingSource keeps a current position over its list, and controls bound to the same
    ''' BindingSource move together when that Position changes.
    ''' </summary>
    Friend WithEvents bsLinks As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The field has the same name as its type, so inside this class the bare name MCMainDataSet
    ''' means the field, which is why the type is written in full as Contacts.MCMainDataSet.
    ''' </summary>
    Friend WithEvents MCMainDataSet As Contacts.MCMainDataSet
    Friend WithEvents GridView4 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colLinkID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParentID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colChildID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RibbonControl1 As DevExpress.XtraBars.Ribbon.RibbonControl
    Friend WithEvents ApplicationMenu1 As DevExpress.XtraBars.Ribbon.ApplicationMenu
    ''' <summary>
    ''' In this class every rm-prefixed member is a BarSubItem menu and every rb-prefixed member is
    ''' a BarButtonItem. For example, rmPrintOptions is a menu, while rbPrintContact, rbQuickPrint
    ''' and rbPrintPreview are buttons.
    ''' </summary>
    Friend WithEvents rmPrintOptions As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbPrintContact As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbQuickPrint As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbPrintPreview As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmSpecialFields As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbSpecialFieldsCurrent As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbSpecialFieldsList As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbExit As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents smallImages As System.Windows.Forms.ImageList
    ''' <summary>
    ''' Four movement buttons (first, previous, next, last) are followed by four editing buttons
    ''' (add, delete, post, cancel), all of them plain BarButtonItems.
    ''' </summary>
    Friend WithEvents rbDBMoveFirst As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMovePrevious As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMoveNext As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBMoveLast As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBAddNew As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBDeleteRecord As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBPostChanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDBCancelChanges As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbContactLookup As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' BarStaticItem only shows text and takes no input, so these two labels change only when code
    ''' sets their Caption.
    ''' </summary>
    Friend WithEvents lblCurrentRecord As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents lblRecOFRec As DevExpress.XtraBars.BarStaticItem
    Friend WithEvents rbModuleSettings As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbDocuments As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbContactNotes As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmFilterOptions As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbFilterVendors As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbFilterContractors As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' These three are DevExpress editor controls rather than ribbon bar items. LayoutControlItem17
    ''' and EmptySpaceItem12 come from DevExpress.XtraLayout, which is written out in full because
    ''' it is not among the Imports.
    ''' </summary>
    Friend WithEvents ckFilterRow As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents btnManageClassification As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents cboClassification As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents LayoutControlItem17 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents EmptySpaceItem12 As DevExpress.XtraLayout.EmptySpaceItem
    Friend WithEvents rmGridOptions As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbPrintGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbSaveGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbResetGrid As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rmHelp As DevExpress.XtraBars.BarSubItem
    Friend WithEvents rbHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbBrowseHelp As DevExpress.XtraBars.BarButtonItem
    ''' <summary>
    ''' As with MCMainDataSet, the field shares its name with its type, so the type is given as
    ''' System.Windows.Forms.OpenFileDialog.
    ''' </summary>
    Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
    Friend WithEvents bsContacts As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The contacts columns begin here and run through colNotes. A column shows data only once its
    ''' FieldName matches a field in the list bound to its grid.
    ''' </summary>
    Friend WithEvents colContactCnt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReference As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCompany As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFirst As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLast As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContactTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddress1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddress2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colState As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCountry As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZip As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBusinessPhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colExtension As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFaxNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMobilePhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVoiceMail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContactEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMemo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContactType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTemp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEditor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAltName1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAltTitle1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAltPhone1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAltEmail1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colWebSite As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInActive As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDateEstablished As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContactName As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The Bill columns form a second address block (company, two address lines, city, state,
    ''' postal code, country) beside the main Address1 to Zip and Country columns.
    ''' </summary>
    Friend WithEvents colBillCompany As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBillAddress1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBillAddress2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBillCity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBillState As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBillPostal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBillCountry As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRating As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRatingNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassification As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' A typed TableAdapter fills a table of the dataset with its Fill method and writes that
    ''' table's changes back with Update, so edits made through bsContacts stay in memory until
    ''' Update runs.
    ''' </summary>
    Friend WithEvents taContacts As Contacts.MCMainDataSetTableAdapters.ContactsTableAdapter

#Region "  Class Level Declarations "

    ''' <summary>
    ''' The values step by 2 from 6002 for Account through 6020 for User8, so User n equals 6006
    ''' plus 2 times (n minus 1). For example, User4 is 6006 + 6 = 6012. As Private Const values,
    ''' they are fixed when the code is built and can be seen only inside this class.
    ''' </summary>
    Private Const Contact_Account As Integer = 6002
    Private Const Contact_Title As Integer = 6004
    Private Const Contact_User1 As Integer = 6006
    Private Const Contact_User2 As Integer = 6008
    Private Const Contact_User3 As Integer = 6010
    Private Const Contact_User4 As Integer = 6012
    Private Const Contact_User5 As Integer = 6014
    Private Const Contact_User6 As Integer = 6016
    Private Const Contact_User7 As Integer = 6018
    Private Const Contact_User8 As Integer = 6020
    ''' <summary>
    ''' Contact_Class breaks the step of 2: after 6020 the pattern would give 6022, but this value
    ''' is 6025. Any arithmetic over the run must therefore stop at Contact_User8.
    ''' </summary>
    Private Const Contact_Class As Integer = 6025

    ''' <summary>
    ''' This is an auto-implemented property, Public by default, that holds Nothing until set.
    ''' Because it is typed Object, the compiler checks nothing about what it holds, so reading it
    ''' as a specific type needs a cast. Unlike the fields above it is not WithEvents, so events of
    ''' the object it holds cannot be handled with a Handles clause.
    ''' </summary>
    Property bsAssets As Object

#End Region

End Class
