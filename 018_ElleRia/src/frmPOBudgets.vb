Imports zalsaRex.clsControls
Imports System.Data.SqlClient

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPOBudgets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    ''' <summary>
    ''' The control fields below are only declared in this file and hold Nothing until assigned, so
    ''' InitializeComponent has to run before any code touches a control.
    ''' </summary>
    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from the finalizer, where other managed objects
        ' may already have been finalized, so the container is disposed only on an explicit
        ' Dispose. The Nothing check covers a form whose container was never assigned.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' The base form is disposed last and on both paths, so its own resources are released even
        ' when the container was skipped.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each month has a budget, an actual and a difference editor sharing one suffix, JAN through
    ''' DEC. The grid below has budget and actual columns for each month but none for the
    ''' difference.
    ''' </summary>
    Friend WithEvents txtDif_JAN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAct_JAN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtBud_JAN As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtExpenseType As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtAccountingType As DevExpress.XtraEditors.TextEdit
    Friend WithEvents GridControl1 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colBudgetID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBudType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBudGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colact_JAN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colact_FEB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colact_MAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colact_APR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colact_MAY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colact_JUN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colact_JUL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colact_AUG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colact_SEP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colact_OCT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colact_NOV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colact_DEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbud_JAN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbud_FEB As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbud_MAR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbud_APR As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbud_MAY As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbud_JUN As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbud_JUL As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbud_AUG As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbud_SEP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbud_OCT As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbud_NOV As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colbud_DEC As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBudYear As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBudCat As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents cboAccountingYear As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents rbSaveChanges As DevExpress.XtraBars.BarButtonItem

#Region " Constants "

    ''' <summary>
    ''' Both values fit the Short range of -32768 to 32767. As Private constants they are
    ''' substituted at compile time and are visible only inside frmPOBudgets, including its other
    ''' partial files.
    ''' </summary>
    Private Const Parts_Account As Short = 3030
    Private Const PO_CostCenter As Short = 5002

#End Region
End Class
