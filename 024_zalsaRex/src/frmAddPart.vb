' Declares the parts dialog as a DevExpress XtraForm, listing the controls and data components
' that the Windows Forms designer builds and wires up. A typed dataset, a binding source and two
' table adapters give the form its data for the inventory and the part comparisons, and a data
' navigator and grid columns show it. Form-level state sits beside these controls: five Int16 code
' constants, three Boolean flags, a connection string and a registry subkey path. The constructor
' must run InitializeComponent before any control field is used, and Dispose frees the designer's
' component container before the base form tears itself down.
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Columns
Imports System.Windows.Forms

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmAddPart
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets event handlers attach to these controls with Handles clauses, and they stay
    ''' attached when the designer assigns each field. Every control field is Nothing until
    ''' InitializeComponent sets it.
    ''' </summary>
    Friend WithEvents btnAccept As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LargeImages As System.Windows.Forms.ImageList
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents dataParts As DevExpress.XtraEditors.DataNavigator
    ''' <summary>
    ''' The typed dataset holds the tables in memory. The binding source is the link between that
    ''' data and the bound controls, so moving its position changes the current row on every control
    ''' tied to it.
    ''' </summary>
    Friend WithEvents MCMainDataSet As zalsaRex.MCMainDataSet
    Friend WithEvents bsParts_Compare As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' The two table adapters move rows between the database and matching tables in MCMainDataSet.
    ''' Nothing reaches the form until one of their fill calls runs.
    ''' </summary>
    Friend WithEvents taInventory As zalsaRex.MCMainDataSetTableAdapters.InventoryTableAdapter
    Friend WithEvents taParts_Compare As zalsaRex.MCMainDataSetTableAdapters.Parts_CompareTableAdapter
    ''' <summary>
    ''' Grid column objects are created and given their field names by the designer. Their declared
    ''' names need not match the data fields exactly, and each field binding is set by the designer
    ''' and not by this name.
    ''' </summary>
    Friend WithEvents colCompareCnt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParentID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContactID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContactCo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitPrice1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsCompatible As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPartCnt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEquipmentID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReference As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colManufacturer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPartNo As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpecs As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendor As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStoargeLocation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEquipmentName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMinLevel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMaxLevel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVendorID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReorder As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTemp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colInStockQty As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colItemUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLastPurchase As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPicture As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLastActivity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colActivityType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClassification As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSellPrice As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOnOrder As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAttach1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAttach2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSelected As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDiscontinue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLocation As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStorageAisle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStorageBin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUses As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGrpTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBarcode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBarcodeText As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTitle8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents btnUseDefaults As DevExpress.XtraEditors.SimpleButton

    ''' <summary>
    ''' These are fixed Int16 codes, one per parts lookup category. Their values are in the 3000s,
    ''' well inside Int16's upper limit of 32767, and nothing at run time changes them.
    ''' </summary>
    Const Parts_Class As Int16 = 3010
    Const Parts_Location As Int16 = 3020
    Const Parts_Account As Int16 = 3030
    Const Parts_Maker As Int16 = 3015
    Const Parts_UnitType As Int16 = 3035
    ''' <summary>
    ''' All three flags start as False for every new instance. Code that sets them is responsible
    ''' for clearing them again.
    ''' </summary>
    Dim HasChanges As Boolean = False
    Dim AddingRecord As Boolean = False
    Dim AddingCompare As Boolean = False
    ''' <summary>
    ''' This initializer runs during construction, so the connection string is read from the
    ''' application settings once for each form instance. CStr turns the untyped setting value into
    ''' a String.
    ''' </summary>
    Dim MainConnect As String = CStr(My.Settings.Item("MCMainConnectionString"))
    Dim regKey As String = "Maintenance Coordinator\POParts\Layouts\MainLayout" 'Gets or sets the value to use as the registry subkey

    ''' <summary>
    ''' InitializeComponent has to come first. Until it runs, none of the controls, columns,
    ''' adapters or the dataset exist.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False, Dispose is being called from the finalizer, and managed objects
        ' must not be touched then. The components container may also be Nothing if the designer
        ' never created it, and this check covers that case too.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base Dispose is always called, whatever the value of disposing, so the form and its
        ' child controls are released even when there is no components container.
        MyBase.Dispose(disposing)
    End Sub
End Class
