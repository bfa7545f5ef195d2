' Keeps yearly budgets, one row per category and year, each with a budget and an actual amount for
' every month, and shows the current row's monthly differences and yearly totals. Load fills the
' year list and the Budgets table through taBudgets. bsBudgets tracks the current row, and every
' change of current row or position calls ShowBudget to refresh the difference and total boxes.
' The add, remove, actuals and report handlers all go through SaveBudgets, which commits the
' pending edit and writes the table back, returning False after showing the error. Actuals are
' rebuilt from purchase order lines read over a separate OLE DB connection.
Imports zalsaRex.clsControls
Imports System.Data.SqlClient
Imports System.Data.OleDb

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmPOBudgets
    Inherits DevExpress.XtraBars.Ribbon.RibbonForm

    <System.Diagnostics.DebuggerNonUserCode()> _
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only when Dispose is called directly, not from the
        ' finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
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
    ''' Passed as the key to the lookup and stored as the BudType of every budget added here.
    ''' </summary>
    Private Const Parts_Account As Short = 3030
    Private Const PO_CostCenter As Short = 5002

#End Region
    ''' <summary>
    ''' The order matters: index i-1 is month number i when actuals are filled in. Each suffix forms
    ''' the column names bud_ and act_ and the control name txtDif_.
    ''' </summary>
    Private Shared ReadOnly Months() As String = {"JAN", "FEB", "MAR", "APR", "MAY", "JUN", "JUL", "AUG", "SEP", "OCT", "NOV", "DEC"}

    Private Sub frmPOBudgets_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' For current year Y the list holds Y-1, Y and Y+1.
        For y As Integer = Year(Today) - 1 To Year(Today) + 1
            cboAccountingYear.Properties.Items.Add(y.ToString)
        Next
        cboAccountingYear.Text = Year(Today).ToString
        ' The fill comes before ShowBudget so that the first row is current when the boxes are
        ' drawn; the position events also fire while rows are added.
        taBudgets.Fill(MCMainDataSet.Budgets)
        ShowBudget()
    End Sub

    ''' <summary>
    ''' Shows the current budget's category and year, each month's difference (budget minus actual,
    ''' as the budget reports count it) and the year's totals.
    ''' </summary>
    Private Sub ShowBudget()
        ' Position, not Current: Mono raises PositionChanged at position -1 while the fill adds rows.
        Dim drv As DataRowView = If(bsBudgets.Position >= 0, TryCast(bsBudgets.Current, DataRowView), Nothing)
        ' The totals start at zero, so with no current row every month and total shows 0.00.
        Dim budTotal As Decimal = 0, actTotal As Decimal = 0
        If drv IsNot Nothing Then
            txtAccountingType.Text = drv("BudCat").ToString
            ' A null year leaves the year list as it is, so the year already chosen stays.
            If Not IsDBNull(drv("BudYear")) Then cboAccountingYear.Text = drv("BudYear").ToString
        End If
        For Each m As String In Months
            Dim bud As Decimal = 0, act As Decimal = 0
            If drv IsNot Nothing Then
                ' A null month counts as 0, so bud_MAR null with act_MAR 120 shows -120.00.
                If Not IsDBNull(drv("bud_" & m)) Then bud = drv("bud_" & m)
                If Not IsDBNull(drv("act_" & m)) Then act = drv("act_" & m)
            End If
            ' Each month needs a control named txtDif_ plus the suffix somewhere under the form.
            ' Find returns an empty array otherwise, and the index throws.
            Me.Controls.Find("txtDif_" & m, True)(0).Text = FormatNumber(bud - act, 2)
            budTotal += bud
            actTotal += act
        Next
        ' Budgets of 100 per month with actuals of 80 per month give 1,200.00, 960.00 and 240.00.
        txtBudTotal.Text = FormatNumber(budTotal, 2)
        txtActTotal.Text = FormatNumber(actTotal, 2)
        txtDifTotal.Text = FormatNumber(budTotal - actTotal, 2)
    End Sub

    ''' <summary>
    ''' Both events are handled, so a row change may refresh the boxes twice; ShowBudget only reads,
    ''' so a repeat is harmless.
    ''' </summary>
    Private Sub bsBudgets_CurrentChanged(sender As Object, e As EventArgs) Handles bsBudgets.CurrentChanged, bsBudgets.PositionChanged
        ShowBudget()
    End Sub

    ''' <summary>
    ''' EndEdit pushes the grid's unfinished edit into the row before Update sends the inserted,
    ''' changed and deleted rows. Errors are shown and turned into False so that callers can stop.
    ''' </summary>
    Private Function SaveBudgets() As Boolean
        Try
            bsBudgets.EndEdit()
            taBudgets.Update(MCMainDataSet.Budgets)
            Return True
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Save Budgets", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return False
        End Try
    End Function

    ''' <summary>A new budget for a purchasing account, in the year shown, all months at zero.</summary>
    Private Sub rbAddCategory_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbAddCategory.ItemClick
        Dim qk As New zalsaRex.clsLookups
        ' Any result other than 1 cancels before a row is added. The chosen text becomes BudCat
        ' below.
        If qk.ShowQuick(POData.MainConnect, Parts_Account, "Budget Category", False, False) <> 1 Then Exit Sub
        ' AddNew returns the new row, and setting Position makes it Current so that drv is that
        ' row.
        bsBudgets.Position = bsBudgets.IndexOf(bsBudgets.AddNew())
        Dim drv As DataRowView = bsBudgets.Current
        drv("BudType") = Parts_Account
        drv("BudGroup") = txtExpenseType.Text
        ' Val gives 0 for empty or non-numeric text, so the current year is used. For example "2"
        ' gives 2, but "" gives Year(Today).
        drv("BudYear") = If(Val(cboAccountingYear.Text) > 0, CInt(Val(cboAccountingYear.Text)), Year(Today))
        drv("BudCat") = qk.qwkText
        For Each m As String In Months
            drv("bud_" & m) = 0
            drv("act_" & m) = 0
        Next
        ' The saved row is found again by BudgetID and made current wherever the table now lists
        ' it.
        If SaveBudgets() Then bsBudgets.Position = bsBudgets.Find("BudgetID", drv("BudgetID"))
    End Sub

    Private Sub rbRemoveCategory_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRemoveCategory.ItemClick
        If bsBudgets.Current Is Nothing Then Exit Sub
        If MessageBox.Show("Remove the budget " & DirectCast(bsBudgets.Current, DataRowView)("BudCat").ToString & "?", "Remove Budget", MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.Yes Then
            ' RemoveCurrent only marks the row deleted; SaveBudgets sends the delete to the
            ' database.
            bsBudgets.RemoveCurrent()
            SaveBudgets()
        End If
    End Sub

    ''' <summary>
    ''' Actuals of the current budget: the lines of its account on the purchase orders of its year,
    ''' quantity times unit price, by the month of the order.
    ''' </summary>
    Private Sub rbGetActuals_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbGetActuals.ItemClick
        Dim drv As DataRowView = TryCast(bsBudgets.Current, DataRowView)
        If drv Is Nothing Then Exit Sub
        ' Indexes run from 0 to 12, and 0 is never used, so Month() values 1 to 12 index the array
        ' directly.
        Dim act(12) As Decimal
        Using cn As New OleDbConnection(POData.POConnect())
            cn.Open()
            ' OLE DB binds ? parameters by position, so the parameter name is not used. The year
            ' is not filtered here; every line of the account is read and checked below.
            Dim cmd As New OleDbCommand("SELECT Purchase.PODate, POItems.Qty, POItems.UnitPrice FROM POItems INNER JOIN Purchase ON POItems.PO_ID = Purchase.UniqueID WHERE Purchase.DocType = 1 AND POItems.Account = ?", cn)
            cmd.Parameters.AddWithValue("Account", drv("BudCat").ToString)
            Using rdr As OleDbDataReader = cmd.ExecuteReader()
                While rdr.Read()
                    ' Lines with a null date, quantity or price are skipped rather than counted as
                    ' zero.
                    If IsDBNull(rdr("PODate")) OrElse IsDBNull(rdr("Qty")) OrElse IsDBNull(rdr("UnitPrice")) Then Continue While
                    ' A line dated in March with Qty 4 and UnitPrice 2.50 adds 10.00 to act(3),
                    ' which becomes act_MAR.
                    If Year(rdr("PODate")) = drv("BudYear") Then act(Month(rdr("PODate"))) += CDec(rdr("Qty")) * CDec(rdr("UnitPrice"))
                End While
            End Using
        End Using
        ' All twelve months are overwritten, so a month with no lines is reset to 0.
        For i As Integer = 1 To 12
            drv("act_" & Months(i - 1)) = act(i)
        Next
        ' The save comes first so that the boxes show what was written.
        SaveBudgets()
        ShowBudget()
    End Sub

    Private Sub rbRecalulateTotals_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbRecalulateTotals.ItemClick
        ' EndEdit brings typed values into the row so that ShowBudget reads them; nothing is saved
        ' here.
        bsBudgets.EndEdit()
        ShowBudget()
    End Sub

    Private Sub rbSaveChanges_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbSaveChanges.ItemClick
        SaveBudgets()
    End Sub

    Private Sub rbReportCurrent_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbReportCurrent.ItemClick
        Dim drv As DataRowView = TryCast(bsBudgets.Current, DataRowView)
        ' The report runs only after a successful save, so it reads the stored row.
        If drv Is Nothing OrElse Not SaveBudgets() Then Exit Sub
        ReportBudgetSingle("SELECT * FROM Budgets WHERE BudgetID = ?", "Budget " & drv("BudCat").ToString & " " & drv("BudYear").ToString, drv("BudgetID"))
    End Sub

    Private Sub rbReportAll_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbReportAll.ItemClick
        If Not SaveBudgets() Then Exit Sub
        ' The same year rule as when adding: a year that is not a positive number falls back to
        ' the current year.
        Dim y As Integer = If(Val(cboAccountingYear.Text) > 0, CInt(Val(cboAccountingYear.Text)), Year(Today))
        ReportBudgetAll("SELECT * FROM Budgets WHERE BudYear = ? ORDER BY BudCat", "Budgets " & y.ToString, y)
    End Sub

    Private Sub rbClose_ItemClick(sender As Object, e As DevExpress.XtraBars.ItemClickEventArgs) Handles rbClose.ItemClick
        Me.Close()
    End Sub
End Class
