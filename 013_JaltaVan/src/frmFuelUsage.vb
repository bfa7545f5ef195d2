Imports System.Data.OleDb

''' <summary>
''' The fuel usage log of the asset selected on the main form: the FuelUsage rows whose AssetUID is
''' that asset's EquipID, in a grid where rows are added, changed and removed; Save writes them to the
''' main database, Close leaves.
''' </summary>
Public Class frmFuelUsage
    Inherits DevExpress.XtraEditors.XtraForm

    Friend gridFuel As New DataGridView With {.Dock = DockStyle.Fill, .AllowUserToAddRows = True, .AllowUserToDeleteRows = True}
    Friend WithEvents btnSave As New DevExpress.XtraEditors.SimpleButton With {.Text = "Save"}
    Friend WithEvents btnClose As New DevExpress.XtraEditors.SimpleButton With {.Text = "Close"}
    Friend dtFuel As New DataTable("FuelUsage")
    Private daFuel As OleDbDataAdapter
    Private AssetUID As Integer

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
        dtFuel.Clear()
        daFuel.Fill(dtFuel)
        dtFuel.Columns("AssetUID").DefaultValue = AssetUID
        If dtFuel.Columns.Contains("Date") Then dtFuel.Columns("Date").DefaultValue = Today
        gridFuel.DataSource = dtFuel
        gridFuel.Columns("AssetUID").Visible = False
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

    Private Sub btnClose_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
