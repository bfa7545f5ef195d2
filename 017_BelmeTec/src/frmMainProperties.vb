' Declares the shared fields of a partial ribbon form marked as designer generated: ribbon
' buttons, an add button, grid column objects, five BindingSource fields and five typed table
' adapters, then private Short constants and one integer field. Every field here is visible to the
' other parts of the same partial class, so the code that fills, binds and handles these objects
' is written there against these names.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.DXErrorProvider

Imports System.ComponentModel
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmMainProperties
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Being WithEvents, these fields let methods in any part of the class use Handles clauses on
    ''' them; assigning a new object to one of them moves those handlers to the new object and
    ''' detaches the old one.
    ''' </summary>
    Friend WithEvents rbHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents rbBrowseHelp As DevExpress.XtraBars.BarButtonItem
    Friend WithEvents btnAddTopNode As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' Each BindingSource is declared next to a table adapter from the MCMainDataSet typed data
    ''' set; the adapter fills and updates data set tables from the database, while controls bind
    ''' through the BindingSource.
    ''' </summary>
    Friend WithEvents bsProperties As System.Windows.Forms.BindingSource
    Friend WithEvents taProperties As BelmeTec.MCMainDataSetTableAdapters.PropertiesTableAdapter
    Friend WithEvents colUniqueID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEquipCnt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colClientCnt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContactName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContactTitle As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddress1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddress2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colState As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPostalCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContactPhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNotes As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDirections As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContactExt As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colContactEmail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCountry As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser3 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser5 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser6 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser7 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser8 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIsActive As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' The assets binding source is declared beside the equipment adapter, so the two names differ;
    ''' search for both when tracing that data.
    ''' </summary>
    Friend WithEvents bsAssets As System.Windows.Forms.BindingSource
    Friend WithEvents taEquipment As BelmeTec.MCMainDataSetTableAdapters.EquipmentTableAdapter
    Friend WithEvents bsSpecial As System.Windows.Forms.BindingSource
    Friend WithEvents taSpecial As BelmeTec.MCMainDataSetTableAdapters.SpecialTableAdapter
    Friend WithEvents bsTreeDocs As System.Windows.Forms.BindingSource
    Friend WithEvents taTreeDocs As BelmeTec.MCMainDataSetTableAdapters.TreeDocsTableAdapter
    Friend WithEvents bsInventory As System.Windows.Forms.BindingSource
    Friend WithEvents taProp_Inventory As BelmeTec.MCMainDataSetTableAdapters.Prop_InventoryTableAdapter

    ''' <summary>
    ''' Seven distinct Short constants spaced 5 apart, from 6610 to 6640; as Const values they are
    ''' fixed at compile time and can appear wherever a constant expression is required, such as
    ''' Select Case labels.
    ''' </summary>
    Private Const Prop_Class As Short = 6610
    Private Const Prop_Maker As Short = 6615
    Private Const Prop_Desc As Short = 6620
    Private Const Prop_Vend As Short = 6625
    Private Const Prop_Room As Short = 6630
    Private Const Prop_Country As Short = 6635
    Private Const Prop_Title As Short = 6640
    ''' <summary>
    ''' Per-form state with no initializer, so it holds 0 until another part of the class assigns
    ''' it.
    ''' </summary>
    Private PropUid As Integer

End Class
