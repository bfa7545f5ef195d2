Imports System.Data.OleDb

''' <summary>
''' The fuel usage log of the asset selected on the main form: the FuelUsage rows whose AssetUID is
''' that asset's EquipID, in a grid where rows are added, changed and removed; Save writes them to the
''' main database, Close leaves.
''' </summary>
Public Class frmFuelUsage
    Inherits DevExpress.XtraEditors.XtraForm

    Friend gridFuel As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = False, .AllowUserToDeleteRows = True}
    Friend WithEvents btnSave As New DevExpress.XtraEditors.SimpleButton With {.Text = "Save"}
    Friend WithEvents btnClose As New DevExpress.XtraEditors.SimpleButton With {.Text = "Close"}
    Friend dtFuel As New DataTable("FuelUsage")
    Private daFuel As OleDbDataAdapter
    Private AssetUID As Integer
    ''' <summary>
    ''' The blank row at the end that a new entry is typed into. Mono's grid can't add through its own new row
    ''' when bound to a table: it drops its placeholder while it is the current row (cancelling the pending
    ''' row), adds again on the position change of its own AddNew and shows the second ItemAdded of the commit
    ''' as another row, until a cell move indexes past the list. Typing into the blank row makes it an entry
    ''' and a new blank row follows; Save leaves the blank row out.
    ''' </summary>
    Private NewRow As DataRow

    Public Sub New()
        Text = "Fuel Usage"
        Width = 640
        Height = 400
        StartPosition = FormStartPosition.CenterParent
        Dim buttons As New FlowLayoutPanel With {.Dock = DockStyle.Bottom, .Height = 36, .FlowDirection = FlowDirection.RightToLeft}
        buttons.Controls.Add(btnClose)
        buttons.Controls.Add(btnSave)
        Controls.Add(gridFuel)
        Controls.Add(buttons)
        CancelButton = btnClose
    End Sub

    Private Sub frmFuelUsage_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Dim drv As DataRowView = frmMainAssets.bsAssets.Current
        AssetUID = CInt(drv("EquipID"))
        daFuel = New OleDbDataAdapter("SELECT * FROM FuelUsage WHERE AssetUID = ?", New OleDbConnection(MainConnect()))
        daFuel.SelectCommand.Parameters.AddWithValue("AssetUID", AssetUID)
        Dim builder As New OleDbCommandBuilder(daFuel)
        daFuel.InsertCommand = builder.GetInsertCommand()
        daFuel.UpdateCommand = builder.GetUpdateCommand()
        daFuel.DeleteCommand = builder.GetDeleteCommand()
        AddHandler daFuel.RowUpdated, AddressOf daFuel_RowUpdated
        dtFuel.Clear()
        daFuel.Fill(dtFuel)
        dtFuel.Columns("AssetUID").DefaultValue = AssetUID
        If dtFuel.Columns.Contains("Date") Then dtFuel.Columns("Date").DefaultValue = Today
        gridFuel.DataSource = dtFuel
        gridFuel.Columns("AssetUID").Visible = False
        NewRow = dtFuel.Rows.Add()
        AddHandler dtFuel.ColumnChanged, Sub(s As Object, a As DataColumnChangeEventArgs) If a.Row Is NewRow Then NewRow = dtFuel.Rows.Add()
        AddHandler daFuel.RowUpdating, Sub(s As Object, a As OleDbRowUpdatingEventArgs) If a.Row Is NewRow Then a.Status = UpdateStatus.SkipCurrentRow
    End Sub

    Private Sub btnSave_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnSave.Click
        If AllowUpdate = False Then Exit Sub
        Try
            gridFuel.EndEdit()
            daFuel.Update(dtFuel)
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Fuel Usage", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>A new row gets its UniqueID back from @@IDENTITY, so a later change finds it.</summary>
    Private Sub daFuel_RowUpdated(ByVal sender As Object, ByVal e As OleDbRowUpdatedEventArgs)
        If e.StatementType = StatementType.Insert AndAlso e.Status = UpdateStatus.Continue Then
            e.Row("UniqueID") = CInt(New OleDbCommand("SELECT @@IDENTITY", e.Command.Connection).ExecuteScalar())
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
